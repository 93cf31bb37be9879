''' <summary>
''' Draws random dolls into six slot boxes, PictureBox81 to PictureBox86, one slot per double-click
''' on PictureBox71. Each draw copies the Image of a pool box picked through a chain of weighted
''' random tests. Every test's threshold mixes the vertical slider's Value, read fresh at each draw,
''' with the counter time1, which Timer1 and every double-click both advance around 0 to 31. The
''' field move1 is the slot cursor: the double-click increments it before picking a slot, and
''' Button1 resets it while setting every slot to PictureBox72's image. The remaining handlers are
''' empty, or keep the slider's Value only in a discarded local.
''' </summary>
Public Class Form1
    Dim aaa As Integer
    Dim bbb As Integer
    ''' <summary>
    ''' Slot cursor shared by the double-click handler and Button1. It starts at 0 as a class field
    ''' and is incremented before the Select Case, so the first draw sees 1. Only Button1 writes it
    ''' back to 0. Being an Integer, it would need over two billion double-clicks without Button1 to
    ''' overflow.
    ''' </summary>
    Dim move1 As Integer
    ''' <summary>
    ''' Set to 2 at the start of every double-click. It becomes 0 through Button1, or when slot 1's
    ''' chain of tests falls through. Slots 2 to 6 leave it at 2.
    ''' </summary>
    Dim d2 As Integer
    Dim i As Integer
    ''' <summary>
    ''' time1 runs from 0 to 31 and wraps. Both Timer1 and each double-click advance it, and it is
    ''' added to every threshold in the draw.
    ''' </summary>
    Dim time1 As Integer
    ''' <summary>
    ''' Clicking a pool box does nothing. The draw reads the pool boxes only through their Image
    ''' property, so whatever image a pool box holds decides what a slot can show.
    ''' </summary>
    Private Sub PictureBox47_Click(sender As Object, e As EventArgs) Handles PictureBox47.Click
    End Sub

    ''' <summary>
    ''' Windows Forms raises Click on the first click of a double-click, before DoubleClick, so any
    ''' code placed here would also run once for every draw.
    ''' </summary>
    Private Sub PictureBox71_Click(sender As Object, e As EventArgs) Handles PictureBox71.Click


    End Sub

    ''' <summary>
    ''' Runs once before the form is first shown. Its single statement keeps the slider's Value in a
    ''' local that ends with the method, so loading leaves time1, move1 and d2 at their Integer
    ''' default of 0.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim a As Single

        a = VScrollBar1.Value

    End Sub
    ''' <summary>
    ''' Double-clicking the pouch PictureBox71 advances move1, then fills the slot it names with the
    ''' Image of one pool box. The pool runs PictureBox1 to 6, 11 to 16, 21 to 26, 31 to 37,
    ''' 41 to 47 and 51 to 59, laid out as six rows from top to bottom.
    ''' </summary>
    Private Sub PictureBox71_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox71.DoubleClick


        ' Set before the draw, so that d2 = 0 afterwards can only mean that slot 1's chain fell
        ' through in this draw, not a value left by Button1.
        d2 = 2

        ' Putting an Integer into Text depends on implicit conversion to String, which compiles
        ' only with Option Strict Off. Setting Text raises TextChanged, whose handler is empty.
        TextBox1.Text = (time1)
        ' TextBox1, hidden in the designer, shows time1 before this step. The draw then uses the
        ' value one step past it, and 31 wraps to 0.
        If time1 >= 31 Then
            ' The wrap makes time1 a saw-tooth. Thresholds climb by one per step for 32 steps,
            ' then all drop by 31 at once. With a = 1, the first-row chance per test falls from
            ' 54% at time1 = 31 to 23% at time1 = 0, so more draws then reach later rows.
            time1 = 0
        Else
            ' Example: if the timer left time1 at 5, TextBox1 shows 5 and every threshold in this
            ' draw adds 6.
            time1 = time1 + 1
        End If

        ' Declared Single, so each threshold that includes a is computed in Single. The slider's
        ' Value is a whole number, so the thresholds stay whole, and the less-than-or-equal tests
        ' against the whole-numbered Int results compare exactly.
        Dim a As Single

        ' The slider is read again on every draw, so its current position always applies. The
        ' locals named a in Form1_Load and in the Scroll handler don't reach this one. VScrollBar1
        ' has Maximum 28 and the default LargeChange of 10, so dragging stops at Value 19 and a
        ' stays between 0 and 19. Within that range no threshold drops below -1 and none reaches
        ' 98.
        a = VScrollBar1.Value

        ' move1 is 0 at start and after Button1, so double-click n fills slot n. Only move1 values 1
        ' to 6 match, and they fill PictureBox81 to PictureBox86. Values of 7 or more draw nothing,
        ' so the slots stay as they are until Button1. move1 has no upper limit.
        move1 = move1 + 1
        ' Select Case runs at most one body, and each body writes only its own slot. One
        ' double-click therefore changes at most one of PictureBox81 to PictureBox86 and never
        ' writes a pool box. Every body tests against the same a and time1 set above, so the
        ' slider and the counter apply equally to all slots.
        Select Case move1

            ' The tests run in order and the first one that passes picks the doll, so earlier
            ' boxes are favoured even when thresholds are equal. At 23% per test, PictureBox1 gets
            ' 23% and PictureBox2 gets 0.77 × 0.23 ≈ 17.7%. Reordering the branches therefore
            ' changes the odds.
            Case 1
                ' Each test calls Rnd again, and Int(Rnd() * 100 - 1) gives an integer from -1 to
                ' 98. A test with threshold T therefore passes with chance (T + 2)/100. It is
                ' certain at T of 98 or more and impossible below -1. Example: a = 1 and time1 = 0
                ' give T = 22 - 1 + 0 = 21 for the first row, so each of those tests passes 23% of
                ' the time.
                If Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    ' Raising a lowers the thresholds of the first two rows and raises those of
                    ' rows 4, 5 and the last row. The third row (17 + time1) ignores a. Raising
                    ' time1 raises every threshold, so the chain stops sooner on early rows. In
                    ' slots 2 to 5 with a = 1, a first-row doll comes out 1 - 0.77^6 ≈ 79% of the
                    ' time at time1 = 0. At time1 = 31 the first-row threshold is 52, and the
                    ' chance becomes 1 - 0.46^6 ≈ 99%.
                    PictureBox81.Image = PictureBox1.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    ' Every ElseIf calls Rnd afresh, so a single draw uses between 1 and 41 random
                    ' numbers: six tests each for the first three rows, seven each for the next
                    ' two and nine for the last row.
                    PictureBox81.Image = PictureBox2.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox81.Image = PictureBox3.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox81.Image = PictureBox4.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox81.Image = PictureBox5.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    ' At a = 1 and time1 = 0, the six first-row boxes take about 23%, 17.7%,
                    ' 13.6%, 10.5%, 8.1% and 6.2% of draws. PictureBox6 is therefore picked less
                    ' than a third as often as PictureBox1, although both have the same threshold.
                    PictureBox81.Image = PictureBox6.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    ' The second row's thresholds sit one above the first row's. With a = 1 and
                    ' time1 = 0, each test gives T = 23 - 1 + 0 = 22 and passes 24% of the time,
                    ' against 23% in the first row.
                    PictureBox81.Image = PictureBox11.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox81.Image = PictureBox12.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox81.Image = PictureBox13.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox81.Image = PictureBox14.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox81.Image = PictureBox15.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    ' With a = 1 and time1 = 0, a draw reaches the second row in 0.77^6 ≈ 21% of
                    ' cases. It leaves the row with a doll in 1 - 0.76^6 ≈ 81% of those, so the
                    ' second row as a whole supplies about 17% of draws.
                    PictureBox81.Image = PictureBox16.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    ' The third row's threshold 17 + time1 leaves out a, so at time1 = 0 each of
                    ' its tests passes (17 + 2)/100 = 19% of the time, whatever the slider shows.
                    PictureBox81.Image = PictureBox21.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox81.Image = PictureBox22.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox81.Image = PictureBox23.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox81.Image = PictureBox24.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox81.Image = PictureBox25.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    ' With a = 1 and time1 = 0, the whole third row supplies about 0.04 × (1 -
                    ' 0.81^6) ≈ 2.9% of draws.
                    PictureBox81.Image = PictureBox26.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    ' A draw only gets this far when all eighteen tests above fail, which with a =
                    ' 1 and time1 = 0 is 0.77^6 × 0.76^6 × 0.81^6 ≈ 1.1% of draws. Here T = 7 + 1
                    ' + 0 = 8, so each test in this row passes 10% of the time.
                    PictureBox81.Image = PictureBox31.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox81.Image = PictureBox32.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox81.Image = PictureBox33.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox81.Image = PictureBox34.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox81.Image = PictureBox35.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox81.Image = PictureBox36.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    ' At a = 1 and time1 = 0, the fourth row's seven boxes together take about
                    ' 1.1% × (1 - 0.9^7) ≈ 0.59% of draws.
                    PictureBox81.Image = PictureBox37.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    ' The fifth row adds a to its base of 5, the lowest in the chain. At a = 1 and
                    ' time1 = 0, T = 6 and each test passes 8% of the time. At a = 19, T = 24 and
                    ' each test passes 26%. The row supplies about 0.24% of draws at a = 1 and
                    ' time1 = 0.
                    PictureBox81.Image = PictureBox41.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox81.Image = PictureBox42.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox81.Image = PictureBox43.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox81.Image = PictureBox44.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox81.Image = PictureBox45.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox81.Image = PictureBox46.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox81.Image = PictureBox47.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    ' The last row has nine boxes with base 6. At a = 1 and time1 = 0, T = 7 and
                    ' each test passes 9% of the time. A draw that reaches this row still falls
                    ' through all nine about 0.91^9 ≈ 43% of the time, and the row supplies about
                    ' 0.17% of draws.
                    PictureBox81.Image = PictureBox51.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox81.Image = PictureBox52.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox81.Image = PictureBox53.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox81.Image = PictureBox54.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox81.Image = PictureBox55.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox81.Image = PictureBox56.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox81.Image = PictureBox57.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox81.Image = PictureBox58.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    ' PictureBox59 is the last candidate, so failing its test means all 41 tests
                    ' failed.
                    PictureBox81.Image = PictureBox59.Image
                Else
                    ' Only slot 1 has this Else. It records the miss in d2 and leaves
                    ' PictureBox81's image as it was, which after Button1 is PictureBox72's image.
                    d2 = 0
                End If


            ' Slots 2 to 6 have no Else. When every test fails, the slot keeps its previous image,
            ' which after Button1 is PictureBox72's image. With a = 1 and time1 = 0 this happens
            ' in about 0.13% of draws.
            Case 2
                ' The six Case bodies share the same 41 tests in the same order and differ only in
                ' the slot they write. A change to a threshold or to the pool order has to be
                ' repeated in every body for all slots to keep the same odds.
                If Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox82.Image = PictureBox1.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox82.Image = PictureBox2.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox82.Image = PictureBox3.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox82.Image = PictureBox4.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox82.Image = PictureBox5.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox82.Image = PictureBox6.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox82.Image = PictureBox11.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox82.Image = PictureBox12.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox82.Image = PictureBox13.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox82.Image = PictureBox14.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox82.Image = PictureBox15.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox82.Image = PictureBox16.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox82.Image = PictureBox21.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox82.Image = PictureBox22.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox82.Image = PictureBox23.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox82.Image = PictureBox24.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox82.Image = PictureBox25.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox82.Image = PictureBox26.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox82.Image = PictureBox31.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox82.Image = PictureBox32.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox82.Image = PictureBox33.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox82.Image = PictureBox34.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox82.Image = PictureBox35.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox82.Image = PictureBox36.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox82.Image = PictureBox37.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox82.Image = PictureBox41.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox82.Image = PictureBox42.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox82.Image = PictureBox43.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox82.Image = PictureBox44.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox82.Image = PictureBox45.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox82.Image = PictureBox46.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox82.Image = PictureBox47.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox82.Image = PictureBox51.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox82.Image = PictureBox52.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox82.Image = PictureBox53.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox82.Image = PictureBox54.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox82.Image = PictureBox55.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox82.Image = PictureBox56.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox82.Image = PictureBox57.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox82.Image = PictureBox58.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    ' If this last test fails too, PictureBox82 keeps what it showed and d2 stays
                    ' 2, so for slots 2 to 6 nothing in the class records the miss.
                    PictureBox82.Image = PictureBox59.Image
                End If

            Case 3
                ' Worked example with a = 19 and time1 = 0. The first row's T is 22 - 19 + 0 = 3,
                ' so each test passes 5% of the time and the row yields a doll in 1 - 0.95^6 ≈ 26%
                ' of draws. The fourth row's T rises to 7 + 19 + 0 = 26, a 28% pass per test.
                If Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox83.Image = PictureBox1.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox83.Image = PictureBox2.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox83.Image = PictureBox3.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox83.Image = PictureBox4.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox83.Image = PictureBox5.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox83.Image = PictureBox6.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox83.Image = PictureBox11.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox83.Image = PictureBox12.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox83.Image = PictureBox13.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox83.Image = PictureBox14.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox83.Image = PictureBox15.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox83.Image = PictureBox16.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox83.Image = PictureBox21.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox83.Image = PictureBox22.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox83.Image = PictureBox23.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox83.Image = PictureBox24.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox83.Image = PictureBox25.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox83.Image = PictureBox26.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox83.Image = PictureBox31.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox83.Image = PictureBox32.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox83.Image = PictureBox33.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox83.Image = PictureBox34.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox83.Image = PictureBox35.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox83.Image = PictureBox36.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox83.Image = PictureBox37.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox83.Image = PictureBox41.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox83.Image = PictureBox42.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox83.Image = PictureBox43.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox83.Image = PictureBox44.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox83.Image = PictureBox45.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox83.Image = PictureBox46.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox83.Image = PictureBox47.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox83.Image = PictureBox51.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox83.Image = PictureBox52.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox83.Image = PictureBox53.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox83.Image = PictureBox54.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox83.Image = PictureBox55.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox83.Image = PictureBox56.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox83.Image = PictureBox57.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox83.Image = PictureBox58.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox83.Image = PictureBox59.Image
                End If

            Case 4
                ' At the other extreme, a = 19 and time1 = 31 give thresholds of 34 and 35 for the
                ' first two rows, 48 for the third, and 57, 55 and 56 for the last three. Every
                ' test then passes between 36% and 59% of the time, and only about 0.64^6 × 0.63^6
                ' ≈ 0.4% of draws get past the second row.
                If Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    ' Slot 4 is filled on the fourth double-click after start or Button1, even
                    ' when an earlier slot's chain fell through, because move1 advances before any
                    ' test runs.
                    PictureBox84.Image = PictureBox1.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox84.Image = PictureBox2.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox84.Image = PictureBox3.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox84.Image = PictureBox4.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox84.Image = PictureBox5.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox84.Image = PictureBox6.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox84.Image = PictureBox11.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox84.Image = PictureBox12.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox84.Image = PictureBox13.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox84.Image = PictureBox14.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox84.Image = PictureBox15.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox84.Image = PictureBox16.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox84.Image = PictureBox21.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox84.Image = PictureBox22.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox84.Image = PictureBox23.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox84.Image = PictureBox24.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox84.Image = PictureBox25.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox84.Image = PictureBox26.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox84.Image = PictureBox31.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox84.Image = PictureBox32.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox84.Image = PictureBox33.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox84.Image = PictureBox34.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox84.Image = PictureBox35.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox84.Image = PictureBox36.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox84.Image = PictureBox37.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox84.Image = PictureBox41.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox84.Image = PictureBox42.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox84.Image = PictureBox43.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox84.Image = PictureBox44.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox84.Image = PictureBox45.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox84.Image = PictureBox46.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox84.Image = PictureBox47.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox84.Image = PictureBox51.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox84.Image = PictureBox52.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox84.Image = PictureBox53.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox84.Image = PictureBox54.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox84.Image = PictureBox55.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox84.Image = PictureBox56.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox84.Image = PictureBox57.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox84.Image = PictureBox58.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox84.Image = PictureBox59.Image
                End If

            Case 5
                ' Moving the slider up shifts weight away from the first two rows and toward the
                ' last three, while the third row's chance per test depends on time1 alone.
                ' Because the tests run in order, a lower first-row chance also lets more draws
                ' reach the later rows.
                If Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox85.Image = PictureBox1.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox85.Image = PictureBox2.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox85.Image = PictureBox3.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox85.Image = PictureBox4.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox85.Image = PictureBox5.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox85.Image = PictureBox6.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox85.Image = PictureBox11.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox85.Image = PictureBox12.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox85.Image = PictureBox13.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox85.Image = PictureBox14.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox85.Image = PictureBox15.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox85.Image = PictureBox16.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox85.Image = PictureBox21.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox85.Image = PictureBox22.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox85.Image = PictureBox23.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox85.Image = PictureBox24.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox85.Image = PictureBox25.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox85.Image = PictureBox26.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox85.Image = PictureBox31.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox85.Image = PictureBox32.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox85.Image = PictureBox33.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox85.Image = PictureBox34.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox85.Image = PictureBox35.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox85.Image = PictureBox36.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox85.Image = PictureBox37.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox85.Image = PictureBox41.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox85.Image = PictureBox42.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox85.Image = PictureBox43.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox85.Image = PictureBox44.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox85.Image = PictureBox45.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox85.Image = PictureBox46.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox85.Image = PictureBox47.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox85.Image = PictureBox51.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox85.Image = PictureBox52.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox85.Image = PictureBox53.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox85.Image = PictureBox54.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox85.Image = PictureBox55.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox85.Image = PictureBox56.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox85.Image = PictureBox57.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox85.Image = PictureBox58.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox85.Image = PictureBox59.Image
                End If

            Case 6
                ' The last slot a draw can fill. After it, further double-clicks still advance
                ' time1, write TextBox1 and set d2 to 2, but they leave every slot as it is until
                ' Button1.
                If Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox86.Image = PictureBox1.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox86.Image = PictureBox2.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox86.Image = PictureBox3.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox86.Image = PictureBox4.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox86.Image = PictureBox5.Image
                ElseIf Int(Rnd() * 100 - 1) <= 22 - a + time1 Then
                    PictureBox86.Image = PictureBox6.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox86.Image = PictureBox11.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox86.Image = PictureBox12.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox86.Image = PictureBox13.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox86.Image = PictureBox14.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox86.Image = PictureBox15.Image
                ElseIf Int(Rnd() * 100 - 1) <= 23 - a + time1 Then
                    PictureBox86.Image = PictureBox16.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox86.Image = PictureBox21.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox86.Image = PictureBox22.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox86.Image = PictureBox23.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox86.Image = PictureBox24.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox86.Image = PictureBox25.Image
                ElseIf Int(Rnd() * 100 - 1) <= 17 + time1 Then
                    PictureBox86.Image = PictureBox26.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox86.Image = PictureBox31.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox86.Image = PictureBox32.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox86.Image = PictureBox33.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox86.Image = PictureBox34.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox86.Image = PictureBox35.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox86.Image = PictureBox36.Image
                ElseIf Int(Rnd() * 100 - 1) <= 7 + a + time1 Then
                    PictureBox86.Image = PictureBox37.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox86.Image = PictureBox41.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox86.Image = PictureBox42.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox86.Image = PictureBox43.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox86.Image = PictureBox44.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox86.Image = PictureBox45.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox86.Image = PictureBox46.Image
                ElseIf Int(Rnd() * 100 - 1) <= 5 + a + time1 Then
                    PictureBox86.Image = PictureBox47.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox86.Image = PictureBox51.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox86.Image = PictureBox52.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox86.Image = PictureBox53.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox86.Image = PictureBox54.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox86.Image = PictureBox55.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox86.Image = PictureBox56.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox86.Image = PictureBox57.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox86.Image = PictureBox58.Image
                ElseIf Int(Rnd() * 100 - 1) <= 6 + a + time1 Then
                    PictureBox86.Image = PictureBox59.Image
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Sets all six slots to PictureBox72's image, which the designer never assigns, and puts move1
    ''' back to 0. The next double-click then fills PictureBox81.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' When PictureBox72 has no image, each slot is cleared to show nothing. Every slot is
        ' overwritten, whether or not it was drawn since the last reset.
        PictureBox81.Image = PictureBox72.Image
        ' Button1 leaves time1 alone, so the counter carries on from wherever Timer1 and earlier
        ' draws left it.
        d2 = 0
        move1 = 0
        PictureBox82.Image = PictureBox72.Image
        d2 = 0
        move1 = 0
        PictureBox83.Image = PictureBox72.Image
        d2 = 0
        move1 = 0
        PictureBox84.Image = PictureBox72.Image
        d2 = 0
        move1 = 0
        PictureBox85.Image = PictureBox72.Image
        d2 = 0
        move1 = 0
        PictureBox86.Image = PictureBox72.Image
        d2 = 0
        move1 = 0
    End Sub

    ''' <summary>
    ''' Clicking a slot does nothing; slots change only through the double-click draw and Button1.
    ''' </summary>
    Private Sub PictureBox81_Click(sender As Object, e As EventArgs) Handles PictureBox81.Click

    End Sub

    Private Sub PictureBox82_Click(sender As Object, e As EventArgs) Handles PictureBox82.Click


    End Sub

    Private Sub PictureBox86_Click(sender As Object, e As EventArgs) Handles PictureBox86.Click


    End Sub

    ''' <summary>
    ''' Clicking this pool box does nothing either. Only its Image matters, where it is the first
    ''' candidate of the second row.
    ''' </summary>
    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click

    End Sub

    ''' <summary>
    ''' This method has no Handles clause. The slider's Scroll event reaches VScrollBar1_Scroll_1
    ''' below, and this method runs only if it is subscribed with AddHandler.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(sender As Object, e As ScrollEventArgs)


    End Sub

    ''' <summary>
    ''' Scrolling by itself changes no field and no slot, because the Value is copied into a local
    ''' that ends with the method. The new position counts only when the next double-click reads
    ''' VScrollBar1.Value.
    ''' </summary>
    Private Sub VScrollBar1_Scroll_1(sender As Object, e As ScrollEventArgs) Handles VScrollBar1.Scroll
        Dim a As Single

        a = VScrollBar1.Value
    End Sub

    ''' <summary>
    ''' Timer1 is enabled in the designer with a 1 ms interval. Windows Forms timers tick on the UI
    ''' thread, so time1 never changes while the double-click handler is running. This uses the same
    ''' 0 to 31 wrap as the double-click handler.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' The counter cycles through 32 values, so k ticks from value s leave (s + k) mod 32. For
        ' example, three ticks from 30 give 31, then 0, then 1.
        If time1 >= 31 Then
            time1 = 0
        Else
            ' Because ticks advance time1 between double-clicks, the value a draw uses depends on
            ' how many ticks have run since the last change, not only on how many draws came
            ' before.
            time1 = time1 + 1
        End If

    End Sub

    ''' <summary>
    ''' Raised each time a double-click writes time1 into TextBox1. With the body empty, the
    ''' displayed number has no further effect.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
