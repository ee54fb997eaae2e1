Module Module1
  ' Shared by Form1 (cells, cursor, Download) and Form2 (Comms).
  Public _port As New System.IO.Ports.SerialPort
  Public Box_collection As New Collection               'The 32 cells, 1 to 32
  Public Box_Alias As Tbox
  Public Curs As Integer = 1                            'Cursor cell

  Public Sub clr()
    For Each Box_Alias In Box_collection
      Box_Alias.BackColor = Color.Black
    Next
  End Sub

  Public Sub set_space()
    For Each Box_Alias In Box_collection
      Box_Alias.Tbox_char = "32"
    Next
  End Sub
End Module
