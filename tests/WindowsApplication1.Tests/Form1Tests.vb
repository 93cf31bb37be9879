' The jobs of Form1, run on the Form1 that the program itself creates (My.Forms.Form1).
Public Class Form1Tests
    Implements IDisposable

    Private Shared ReadOnly PoolNumbers As Integer() = {1, 2, 3, 4, 5, 6, 11, 12, 13, 14, 15, 16, 21, 22, 23, 24, 25, 26,
        31, 32, 33, 34, 35, 36, 37, 41, 42, 43, 44, 45, 46, 47, 51, 52, 53, 54, 55, 56, 57, 58, 59}

    Private ReadOnly form As WindowsApplication1.Form1

    ' Rnd is seeded first, so every test draws the same dolls.
    Public Sub New()
        Rnd(-1)
        Randomize(7)
        form = WindowsApplication1.My.MyProject.Forms.Form1
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        WindowsApplication1.My.MyProject.Forms.Form1 = Nothing
    End Sub

    Private Function Box(number As Integer) As PictureBox
        Return CType(form.Controls("PictureBox" & number), PictureBox)
    End Function

    Private Function Pool(numbers As IEnumerable(Of Integer)) As List(Of Image)
        Return numbers.Select(Function(n) Box(n).Image).ToList()
    End Function

    Private Function Slots() As Image()
        Return Enumerable.Range(81, 6).Select(Function(n) Box(n).Image).ToArray()
    End Function

    Private Sub DoubleClickPouch()
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(form.PictureBox71, {EventArgs.Empty})
    End Sub

    Private Sub Tick(times As Integer)
        For n = 1 To times
            GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).
                Invoke(form.Timer1, {EventArgs.Empty})
        Next
    End Sub

    ' Draws 50 rounds of six with the slider at sliderValue, Timer1 ticking ticksBefore times
    ' before each draw, and returns the share of tier-1 dolls among them.
    Private Function TierOneShare(sliderValue As Integer, ticksBefore As Integer) As Double
        form.VScrollBar1.Value = sliderValue
        Dim tierOne = Pool({1, 2, 3, 4, 5, 6})
        Dim hits = 0
        For round = 1 To 50
            For n = 1 To 6
                Tick(ticksBefore)
                DoubleClickPouch()
            Next
            hits += Slots().Count(Function(image) tierOne.Contains(image))
            form.Button1.PerformClick()
        Next
        Return hits / 300
    End Function

    <Fact>
    Public Sub StartShowsEveryDollThePouchTheIconAndSixEmptySlots()
        Assert.Equal("인형뽑기2", form.Text)
        Assert.All(Pool(PoolNumbers), Sub(image) Assert.NotNull(image))
        Assert.NotNull(form.PictureBox71.Image)
        Assert.NotNull(form.Icon)
        Assert.All(Slots(), Sub(image) Assert.Null(image))
    End Sub

    <Fact>
    Public Sub EachDoubleClickFillsTheNextSlotUntilAllSixAreFull()
        Dim dolls = Pool(PoolNumbers)
        DoubleClickPouch()
        Assert.Contains(Slots()(0), dolls)
        Assert.All(Slots().Skip(1), Sub(image) Assert.Null(image))
        For n = 2 To 6
            DoubleClickPouch()
        Next
        Dim full = Slots()
        Assert.All(full, Sub(image) Assert.Contains(image, dolls))
        DoubleClickPouch()
        Assert.Equal(full, Slots())
    End Sub

    <Fact>
    Public Sub OneMoreEmptiesTheSlotsAndTheNextDrawFillsTheFirst()
        For n = 1 To 7
            DoubleClickPouch()
        Next
        form.Button1.PerformClick()
        Assert.All(Slots(), Sub(image) Assert.Null(image))
        DoubleClickPouch()
        Assert.NotNull(Slots()(0))
        Assert.All(Slots().Skip(1), Sub(image) Assert.Null(image))
    End Sub

    <Fact>
    Public Sub TheSliderMovesTheOddsAwayFromTierOne()
        Assert.InRange(TierOneShare(0, 0), 0.86, 1.0)
        Assert.InRange(TierOneShare(19, 0), 0.55, 0.8)
    End Sub

    <Fact>
    Public Sub PictureBox16HasTheSameOddsInSlotOneAsInSlotTwo()
        ' With the third row's threshold in slot 1, slider 19 and time1 0 give it three times the share.
        form.VScrollBar1.Value = 19
        Dim hits = {0, 0}
        For round = 1 To 1000
            For n = 0 To 1
                Tick(31)
                DoubleClickPouch()
                If Slots()(n) Is form.PictureBox16.Image Then hits(n) += 1
            Next
            form.Button1.PerformClick()
        Next
        Assert.InRange(hits(0) - hits(1), -30, 30)
    End Sub

    <Fact>
    Public Sub Timer1TicksEnterTheOdds()
        ' 31 ticks and the draw's own step take time1 once round its 32 values, so each draw
        ' sees the same time1: 0 from the start, 31 after 31 more ticks.
        Dim atZero = TierOneShare(19, 31)
        Tick(31)
        Dim atThirtyOne = TierOneShare(19, 31)
        Assert.InRange(atZero, 0.1, 0.45)
        Assert.InRange(atThirtyOne, 0.8, 1.0)
    End Sub
End Class
