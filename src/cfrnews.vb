' The news window that Form1 shows beside the strip on load, unless options.hidenews hides it.
Public Class cfrnews

End Class
