' Each test works Form1 as the program does: the form shown, so that Form1_Load runs, and its
' buttons and menu items clicked.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test gets its own fresh
    ''' Form1.
    ''' </summary>
    Private ReadOnly Form As New Form1

    Public Sub New()
        Form.Show()
        ' Processes the messages queued by Show, so the form is fully up before a test sets its
        ' fields.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test, so no form stays open into the next one.
        Form.Dispose()
    End Sub

    <Fact>
    Public Sub RectangularRoomSubtractsDoorsWindowsAndOpenings()
        ' Sizes are in millimetres: the walls come to 14 m × 2.7 m = 37.8, minus a 0.9 × 2 door =
        ' 36, and the floor to 4 × 3 = 12.
        Form.TxtL.Text = "4000" : Form.TxtB.Text = "3000" : Form.TxtH.Text = "2700"
        Form.TxtND.Text = "1" : Form.TxtBD.Text = "900" : Form.TxtHD.Text = "2000"
        Form.ButtonRun.PerformClick()
        Assert.Equal("36 кв. м", Form.LabelStena.Text)
        Assert.Equal("12 кв. м", Form.LabelPol.Text)

        ' Two 1 × 1 windows and one 0.5 × 2 opening take a further 3 square metres off, giving 33.
        Form.TxtNO.Text = "2" : Form.TxtBO.Text = "1000" : Form.TxtHO.Text = "1000"
        Form.TxtNP.Text = "1" : Form.TxtBP.Text = "500" : Form.TxtHP.Text = "2000"
        Form.ButtonRun.PerformClick()
        Assert.Equal("33 кв. м", Form.LabelStena.Text)
    End Sub

    <Fact>
    Public Sub PolygonalRoomTakesPerimeterAndItsOwnHeight()
        Form.TxtL.Text = "4000" : Form.TxtB.Text = "3000" : Form.TxtH.Text = "2500"
        Form.MenuItem2.PerformClick()
        Assert.True(Form.GroupBox2.Visible)
        Assert.False(Form.GroupBox1.Visible)
        ' The wall area is 10 m × 3 m = 30, and the floor has no value here.
        Form.TxtP.Text = "10000" : Form.TxtH1.Text = "3000"
        Form.ButtonRun.PerformClick()
        Assert.Equal("30 кв. м", Form.LabelStena.Text)
        Assert.Equal(" - ", Form.LabelPol.Text)
    End Sub

    <Fact>
    Public Sub BackToRectangularReadsLengthWidthAndHeightAgain()
        Form.TxtL.Text = "4000" : Form.TxtB.Text = "3000" : Form.TxtH.Text = "2500"
        Form.TxtP.Text = "10000" : Form.TxtH1.Text = "3000"
        Form.MenuItem2.PerformClick()
        Form.MenuItem1.PerformClick()
        Assert.True(Form.GroupBox1.Visible)
        Assert.False(Form.GroupBox2.Visible)
        Form.ButtonRun.PerformClick()
        ' Height 2500 is read again, not TxtH1: 14 × 2.5 = 35.
        Assert.Equal("35 кв. м", Form.LabelStena.Text)
        Assert.Equal("12 кв. м", Form.LabelPol.Text)
    End Sub

    <Fact>
    Public Sub AboutOpensAboutBoxThatOkCloses()
        Form.MenuItem3.PerformClick()
        Application.DoEvents()
        ' Single fails if no AboutBox1 is open, or if several are.
        Dim About = Application.OpenForms.OfType(Of AboutBox1)().Single()
        Assert.True(About.Visible)
        Assert.Contains("Отделка помещений", About.LabelName.Text)
        About.OKButton.PerformClick()
        Assert.True(About.IsDisposed)
    End Sub

    <Fact>
    Public Sub BadNumberIsReportedAndNoAreaIsShown()
        ' The MessageBox is modal: a timer on this thread answers it while it is open.
        Dim Captions As New List(Of String)
        ' A WinForms timer ticks on this thread, through the message loop that the modal box runs.
        Dim Answer As New Timer With {.Interval = 100}
        AddHandler Answer.Tick, Sub()
                                    ' ToList takes a copy first, because closing a box removes it
                                    ' from OpenForms.
                                    For Each Box In Application.OpenForms.Cast(Of Form)().Where(Function(F) F IsNot Form).ToList()
                                        Captions.Add(Box.Text)
                                        Box.Close()
                                    Next
                                End Sub
        Answer.Start()
        Try
            ' "три" is not a number, so a message is expected.
            Form.TxtL.Text = "4000" : Form.TxtB.Text = "три" : Form.TxtH.Text = "2700"
            Form.TxtND.Text = "1" : Form.TxtBD.Text = "900" : Form.TxtHD.Text = "2000"
            Form.ButtonRun.PerformClick()
            Form.TxtB.Text = "3000" : Form.TxtNO.Text = "x"
            Form.ButtonRun.PerformClick()
            ' An empty height gives the third message, and both labels are expected to stay blank.
            Form.TxtNO.Text = "0" : Form.TxtH.Text = ""
            Form.ButtonRun.PerformClick()
            Assert.Equal("", Form.LabelStena.Text)
            Assert.Equal("", Form.LabelPol.Text)
            Form.TxtH.Text = "2700"
            Form.ButtonRun.PerformClick()
        Finally
            ' Disposed in Finally, so the timer stops even if an assertion fails.
            Answer.Dispose()
        End Try
        ' Valid input at the end shows no box, so exactly three captions are expected.
        Assert.Equal(Enumerable.Repeat("Исправьте неверно введенное число!", 3), Captions)
        Assert.Equal("36 кв. м", Form.LabelStena.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Form.cmdExit.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub
End Class
