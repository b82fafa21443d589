' The message window of turbo04: Form1 sets Label1.Text, shows it when a registry write fails
' and closes it 30 seconds later (Tmr2).
Public Class Form2

End Class
