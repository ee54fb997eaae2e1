' The jobs of the Character Loader's window, through Form1 as the program shows it.
Public Class Form1Tests
  Implements IDisposable

  ' Form1 with a way to send it a key, as the window does when one is pressed.
  Class KeyForm
    Inherits Form1
    Sub Press(ByVal key As Keys)
      OnKeyDown(New KeyEventArgs(key))
    End Sub
  End Class

  ReadOnly form As New KeyForm

  Sub New()
    ' Form1_Load fills the shared module, once per program.
    Box_collection = New Collection
    Curs = 1
    form.Show()
  End Sub

  Sub Dispose() Implements IDisposable.Dispose
    _port.Close()
    form.Dispose()
  End Sub

  Function Cell(ByVal i As Integer) As Tbox
    Return Box_collection(i)
  End Function

  Function YellowCells() As Integer()
    Return Enumerable.Range(1, 32).Where(Function(i) Cell(i).BackColor = Color.Yellow).ToArray()
  End Function

  ' A click on a cell, as the mouse gives it.
  Sub ClickCell(ByVal i As Integer)
    GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
      .Invoke(Cell(i), {EventArgs.Empty})
  End Sub

  Function Download() As String
    form.DownloadToolStripMenuItem.PerformClick()
    Return form.TextBox1.Text
  End Function

  Function Comms() As Form2
    form.CommsToolStripMenuItem.PerformClick()
    Return Application.OpenForms.OfType(Of Form2)().Single()
  End Function

  ' Comms with the port of stubs/display.sh, the stand-in for the display at the far end of the line, open.
  Function CommsOnTheDisplayStandIn() As Form2
    Assert.True(Environment.GetEnvironmentVariable("DISPLAY_STUB_PORT") IsNot Nothing, "run under stubs/display.sh")
    Dim comms = Me.Comms()
    comms.ComboBox1.Text = Environment.GetEnvironmentVariable("DISPLAY_STUB_PORT")
    comms.Button1.PerformClick()
    Assert.True(_port.IsOpen)
    Return comms
  End Function

  ' The message box that action shows, closed, or Nothing.
  Function MessageOf(ByVal action As Action) As Form
    Dim message As Form = Nothing
    Dim closer As New Timer With {.Interval = 100, .Enabled = True}
    AddHandler closer.Tick, Sub()
                              If message Is Nothing Then message = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                              If message IsNot Nothing Then message.Close()
                            End Sub
    action()
    closer.Dispose()
    Return message
  End Function

  <Fact> Sub StartHasThe32CellsInOrderAllSpaces()
    Assert.Equal(32, Box_collection.Count)
    For i = 1 To 32
      Assert.Same(form.Controls("Tbox" & i), Cell(i))
      Assert.Equal(" ", Cell(i).Text)
    Next
  End Sub

  <Fact> Sub TypingFillsTheCursorCellAndTheYellowCursorMovesOnAndWraps()
    form.Press(Keys.A Or Keys.Shift)                     'Shift or not, the key code
    Assert.Equal("A", Cell(1).Text)
    Assert.Equal({2}, YellowCells())
    For i = 2 To 32
      form.Press(Keys.B)
    Next
    Assert.Equal("B", Cell(32).Text)
    Assert.Equal(1, Curs)
    Assert.Equal({1}, YellowCells())
  End Sub

  <Fact> Sub AClickOnACellStepsTheColourThatDownloadSends()
    form.Press(Keys.A)
    ClickCell(1)
    Assert.StartsWith("A1", Download())
    For i = 2 To 7
      ClickCell(1)
    Next
    Assert.StartsWith("A7", Download())                 'Back to white after 1 to 7
  End Sub

  <Fact> Sub DownloadWithThePortClosedShowsEachCellsCharacterAndColour()
    form.Press(Keys.A)
    form.Press(Keys.Space)
    ClickCell(2)                                        'A space sends colour 0 all the same
    form.Press(Keys.D1)
    Assert.Equal("A7 017" & String.Concat(Enumerable.Repeat(" 0", 29)), Download())
  End Sub

  <Fact> Sub CommsGivesAMessageWhenThePortCannotOpenAndGoesOn()
    Dim comms = Me.Comms()
    comms.ComboBox1.Text = "/dev/no-such-port"
    Assert.NotNull(MessageOf(Sub() comms.Button1.PerformClick()))
    Assert.False(_port.IsOpen)
    Assert.Equal("Open", comms.Button1.Text)
    comms.Close()
  End Sub

  <Fact> Sub DownloadSendsTheDisplayWhatTheTextBoxShowsOnePerCtsPulse()
    Dim comms = CommsOnTheDisplayStandIn()
    Dim received = Environment.GetEnvironmentVariable("DISPLAY_STUB_LOG")
    form.Press(Keys.H)
    ClickCell(1)
    form.Press(Keys.Space)
    form.Press(Keys.I)
    Dim sent = Download()
    Dim deadline = Now.AddSeconds(5)
    Do While IO.File.ReadAllText(received).Length < 64 AndAlso Now < deadline
      Threading.Thread.Sleep(50)
    Loop
    Assert.Equal("H1 0I7 0", sent.Substring(0, 8))
    Assert.Equal(sent, IO.File.ReadAllText(received))
    comms.Button1.PerformClick()
    Assert.False(_port.IsOpen)
    Assert.Equal("Open", comms.Button1.Text)
    comms.Close()
  End Sub

  <Fact> Sub DownloadGivesUpWithAMessageWhenTheDisplayNeverRaisesCts()
    CommsOnTheDisplayStandIn().Close()
    Dim off = Environment.GetEnvironmentVariable("DISPLAY_STUB_OFF")
    IO.File.WriteAllText(off, "")
    ' The display comes back on after 10 s, so that a Download that does not give up ends too.
    Using back_on As New Threading.Timer(Sub(s) IO.File.Delete(off), Nothing, 10000, -1)
      Dim started = Now
      Assert.NotNull(MessageOf(Sub() Download()))
      Assert.True(Now < started.AddSeconds(10))
    End Using
    IO.File.Delete(off)
  End Sub
End Class
