Imports System.IO.Ports
Public Class Form1
  Dim send_string As New System.Text.StringBuilder

  Private Sub CommsToolStripMenuItem_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) Handles CommsToolStripMenuItem.Click
    Form2.Show()
  End Sub

  Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    If e.KeyCode = Keys.ShiftKey Or e.KeyCode = Keys.ControlKey Or e.KeyCode = Keys.Menu Then Exit Sub 'A modifier alone types nothing
    ' The key is stored as its numeric key code text, so pressing A stores "65" rather than the
    ' letter.
    Box_Alias = Box_collection(Curs)
    Box_Alias.Tbox_char = e.KeyValue.ToString
    ' Curs counts boxes 1 to 32 in the order Load added them.
    Curs = Curs + 1
    If Curs > 32 Then                                  'Wrap around
      Curs = 1
    End If
    clr()
    Box_Alias = Box_collection(Curs)                   'Curs = Next square
    Box_Alias.BackColor = Color.Yellow                 'switch colour to yellow
  End Sub

  Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
          Handles MyBase.Load
    ' The order of these adds fixes each box's index, which sets both the cursor order and the
    ' download order.
    Box_collection.Add(Tbox1)
    Box_collection.Add(Tbox2)
    Box_collection.Add(Tbox3)
    Box_collection.Add(Tbox4)
    Box_collection.Add(Tbox5)
    Box_collection.Add(Tbox6)
    Box_collection.Add(Tbox7)
    Box_collection.Add(Tbox8)
    Box_collection.Add(Tbox9)
    Box_collection.Add(Tbox10)
    Box_collection.Add(Tbox11)
    Box_collection.Add(Tbox12)
    Box_collection.Add(Tbox13)
    Box_collection.Add(Tbox14)
    Box_collection.Add(Tbox15)
    Box_collection.Add(Tbox16)
    Box_collection.Add(Tbox17)
    Box_collection.Add(Tbox18)
    Box_collection.Add(Tbox19)
    Box_collection.Add(Tbox20)
    Box_collection.Add(Tbox21)
    Box_collection.Add(Tbox22)
    Box_collection.Add(Tbox23)
    Box_collection.Add(Tbox24)
    Box_collection.Add(Tbox25)
    Box_collection.Add(Tbox26)
    Box_collection.Add(Tbox27)
    Box_collection.Add(Tbox28)
    Box_collection.Add(Tbox29)
    Box_collection.Add(Tbox30)
    Box_collection.Add(Tbox31)
    Box_collection.Add(Tbox32)
    ' KeyPreview lets the form's KeyDown see keystrokes even while a box has focus.
    Me.KeyPreview = True
    set_space()                                           'Start with all spaces
  End Sub

  Private Sub DownloadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadToolStripMenuItem.Click
    Dim i As Short
    ' Each box adds its character, then "0" if it is a space (code 32) or its color_val otherwise,
    ' so characters and colours alternate.
    send_string.Length = 0
    For i = 1 To 32
      Box_Alias = Box_collection(i)                     'Choose the first tbox
      send_string.Append(Chr(Box_Alias.Tchar))
      If Box_Alias.Tchar = 32 Then
        send_string.Append(0)
      Else
        send_string.Append(Box_Alias.color_val)
      End If
    Next

    ' Each byte waits for CTS high, is written, then waits for CTS low. Every pulse resets the 2 s
    ' deadline, so the loop ends after 64 bytes or after 2 s with no pulse.
    If _port.IsOpen Then
      i = 1
      Dim give_up As Date = Now.AddSeconds(2)           'The display has 2 s for each handshake pulse
      Do
        If _port.CtsHolding Then
          _port.Write(send_string(i - 1))
          give_up = Now.AddSeconds(2)
          ' Spin until CTS drops, so each byte takes one full handshake pulse, or until give_up.
          Do
          Loop Until _port.CtsHolding = False Or Now > give_up
          i = i + 1
          If i > 64 Then Exit Do
        End If
      Loop Until Now > give_up
      ' If the display stops after ten pulses, i is 11 and the message reports 10 of 64.
      If i <= 64 Then MsgBox("The display did not answer: " & (i - 1) & " of 64 characters sent.", MsgBoxStyle.Exclamation, "Download")

    End If
    ' The built string is shown whether or not the port was open.
    TextBox1.Text = send_string.ToString

  End Sub
End Class
