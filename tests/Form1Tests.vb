Imports System.Reflection
Imports System.Windows.Forms
Imports WindowsApplication1
Imports Xunit

' Drives Form1 as the program's start creates it, through its own controls and the handlers wired to them.
Public Class Form1Tests
    Implements IDisposable

    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    Private ReadOnly Form As Form
    ' Read before Show: with no window manager under Xvfb the shown window reports Normal.
    Private ReadOnly StartState As FormWindowState

    Public Sub New()
        Dim app = Activator.CreateInstance(GetType(Form1).Assembly.GetType("WindowsApplication1.My.MyApplication"))
        app.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Form = app.GetType().GetProperty("MainForm", Hidden).GetValue(app)
        StartState = Form.WindowState
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Function Find(name As String) As Control
        Return Form.Controls.Find(name, True).Single()
    End Function

    Private Function Answer(row As Integer) As String
        Return Find("lblAnswer" & row).Text
    End Function

    ' Checks that the row's answer reads "R) <words> B" and returns B.
    Private Function AnswerBase(row As Integer, words As String) As Integer
        Dim prefix = row & ") " & words & " "
        Dim base = CInt(Answer(row).Substring(prefix.Length))
        Assert.Equal(prefix & base, Answer(row))
        Return base
    End Function

    ' As a user's click: raises the label's Click event, so every handler wired to it runs.
    Private Sub Click(name As String)
        GetType(Control).GetMethod("OnClick", Hidden).Invoke(Find(name), {EventArgs.Empty})
    End Sub

    Private Sub Choose(type As String)
        CType(Find("rbn" & type), RadioButton).Checked = True
    End Sub

    ' Clicks the five tiles of a row for the question type and returns the numbers they show.
    Private Function DrawRow(type As String, row As Integer) As Integer()
        Choose(type)
        Dim numbers As New List(Of Integer)
        For Each column In "abcde"
            Dim tile = Find("lbl" & row & column)
            Click(tile.Name)
            Assert.False(tile.Enabled)
            numbers.Add(CInt(tile.Text))
        Next
        Assert.Equal(5, numbers.Distinct().Count())
        Return numbers.ToArray()
    End Function

    Private Shared Function Divisors(number As Integer) As Integer
        Return Enumerable.Range(2, number - 2).Count(Function(d) number Mod d = 0)
    End Function

    <Fact>
    Public Sub StartOpensForm1Maximized()
        Assert.IsType(Of Form1)(Form)
        Assert.Equal("What are these numbers?", Form.Text)
        Assert.Equal(FormWindowState.Maximized, StartState)
        For row = 1 To 5
            For Each column In "abcde"
                Assert.Equal("", Find("lbl" & row & column).Text)
            Next
        Next
        Assert.True(CType(Find("rbnMultiples"), RadioButton).Checked)
        Assert.Equal("1", Find("lblLevel").Text)
        Assert.True(Find("gbxAnswers").Visible)
    End Sub

    <Fact>
    Public Sub MultiplesShareOneBase()
        Dim numbers = DrawRow("Multiples", 1)
        Dim base = AnswerBase(1, "Multiples of")
        Assert.InRange(base, 2, 11)
        Assert.All(numbers, Sub(n) Assert.Contains(n, Enumerable.Range(2, 10).Select(Function(k) k * base)))
        ' A row part-filled with Factors gets a new base when it goes on with Multiples.
        Choose("Factors")
        Click("lbl2a")
        Choose("Multiples")
        Click("lbl2b")
        Assert.InRange(AnswerBase(2, "Multiples of"), 2, 11)
    End Sub

    <Fact>
    Public Sub FactorsDivideABaseWithFiveDivisors()
        Dim numbers = DrawRow("Factors", 2)
        Dim base = AnswerBase(2, "Factors of")
        Assert.InRange(base, 2, 41)
        Assert.True(Divisors(base) >= 5)
        Assert.All(numbers, Sub(n) Assert.Equal(0, base Mod n))
        ' A row part-filled with Multiples gets a new base when it goes on with Factors, as its
        ' base of 2 to 11 has too few factors to fill the row.
        Choose("Multiples")
        Click("lbl1a")
        Choose("Factors")
        Click("lbl1b")
        Assert.True(Divisors(AnswerBase(1, "Factors of")) >= 5)
    End Sub

    <Fact>
    Public Sub PrimesArePrime()
        Dim numbers = DrawRow("Primes", 3)
        Assert.Equal("3) Prime numbers", Answer(3))
        Assert.All(numbers, Sub(n) Assert.True(n >= 2 AndAlso n <= 51 AndAlso Divisors(n) = 0))
    End Sub

    <Fact>
    Public Sub TrianglesAreTriangleNumbers()
        Dim numbers = DrawRow("Triangles", 4)
        Assert.Equal("4) Triangle numbers", Answer(4))
        Assert.All(numbers, Sub(n) Assert.Contains(n, Enumerable.Range(2, 10).Select(Function(k) k * (k - 1) \ 2)))
    End Sub

    <Fact>
    Public Sub SquaresAreSquares()
        Dim numbers = DrawRow("Squares", 5)
        Assert.Equal("5) Square numbers", Answer(5))
        Assert.All(numbers, Sub(n) Assert.Contains(n, Enumerable.Range(2, 10).Select(Function(k) k * k)))
    End Sub

    <Fact>
    Public Sub DifficultyWidensTheNextDrawsUpToFour()
        ' PageDown on the scroll bar moves it one level; the fourth press finds it at the top.
        For press = 1 To 4
            GetType(Control).GetMethod("OnKeyDown", Hidden).Invoke(Find("hsbLevel"), {New KeyEventArgs(Keys.PageDown)})
        Next
        Assert.Equal("4", Find("lblLevel").Text)
        Dim numbers = Enumerable.Range(1, 5).SelectMany(Function(row) DrawRow("Squares", row)).ToArray()
        Assert.All(numbers, Sub(n) Assert.Contains(n, Enumerable.Range(2, 40).Select(Function(k) k * k)))
        Assert.Contains(numbers, Function(n) n > 121)
    End Sub

    <Fact>
    Public Sub ClearingARowEmptiesItAndDropsItsBase()
        For row = 1 To 5
            DrawRow("Multiples", row)
            Click("lblRow" & row & "Label")
            For Each column In "abcde"
                Assert.Equal("", Find("lbl" & row & column).Text)
                Assert.True(Find("lbl" & row & column).Enabled)
            Next
            Assert.Equal("", Answer(row))
            ' A kept Multiples base, 2 to 11, never has five divisors; a new Factors base always has.
            Choose("Factors")
            Click("lbl" & row & "a")
            Assert.True(Divisors(AnswerBase(row, "Factors of")) >= 5)
        Next
    End Sub

    <Fact>
    Public Sub AnswersButtonHidesAndShowsTheAnswers()
        Dim button = CType(Find("btnAnswers"), Button)
        button.PerformClick()
        Assert.Equal("Show Answers", button.Text)
        Assert.False(Find("gbxAnswers").Visible)
        button.PerformClick()
        Assert.Equal("Hide Answers", button.Text)
        Assert.True(Find("gbxAnswers").Visible)
    End Sub

    <Fact>
    Public Sub AnsweringNoToEndKeepsTheProgramRunning()
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim box = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = "End Of program")
                                   CType(box.Controls.Cast(Of Control)().Single(Function(c) c.Text = "No"), Button).PerformClick()
                               End Sub
        timer.Start()
        CType(Find("btnEnd"), Button).PerformClick()
        Assert.False(Form.IsDisposed)
        Assert.True(Form.Visible)
    End Sub
End Class
