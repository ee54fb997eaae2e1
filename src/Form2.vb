''' <summary>
''' Lets the user pick a serial port and speed, then opens or closes the shared _port, keeping the
''' button's label in step with whether the port is open.
''' </summary>
Public Class Form2
  ' Comms: sets up and opens _port.

  Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ComboBox1.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
    ComboBox2.SelectedIndex = 0                           '9600
    Button1.Text = If(_port.IsOpen, "Close", "Open")
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    Try
      If _port.IsOpen Then
        _port.Close()
      Else
        _port.PortName = ComboBox1.Text
        ' If the speed text is not a number, CInt throws and the Catch shows the error in a
        ' message box.
        _port.BaudRate = CInt(ComboBox2.Text)
        _port.Open()
      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Comms")
    End Try
    ' This runs after the Try, so a failed open still leaves the label reading Open.
    Button1.Text = If(_port.IsOpen, "Close", "Open")
  End Sub
End Class
