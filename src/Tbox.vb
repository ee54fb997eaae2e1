Public Class Tbox
  Inherits UserControl
  ' One character cell: its character code and its colour (1 red + 2 green + 4 blue).
  Public Tchar As Integer = 32
  Public color_val As Integer = 7
  Dim key_text As String

  Public Sub New()
    ForeColor = Color.White
    Font = New Font(FontFamily.GenericMonospace, 20, FontStyle.Bold)
  End Sub

  ' The key code as text, "65" for the A key. Mono's KeyValue also carries the modifier bits, so
  ' only the key code is kept.
  Public Property Tbox_char() As String
    Get
      Return key_text
    End Get
    Set(ByVal value As String)
      key_text = value
      If value <> "" Then
        Tchar = CInt(value) And Keys.KeyCode
        Text = Chr(Tchar)
        Invalidate()
      End If
    End Set
  End Property

  Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
    color_val = color_val Mod 7 + 1                     'Step through 1 to 7
    ForeColor = Color.FromArgb(If(color_val And 1, 255, 0), If(color_val And 2, 255, 0), If(color_val And 4, 255, 0))
    MyBase.OnClick(e)
  End Sub

  Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
    MyBase.OnPaint(e)
    TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, _
                          TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
  End Sub
End Class
