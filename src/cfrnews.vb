' The news window that Form1 shows beside the strip on load, unless options.op1 hides it.
Public Class cfrnews

End Class
