''' <summary>
''' Base class Office2007RibbonForm is declared in the designer partial; don't redeclare it here.
''' </summary>
Public Class Form1

End Class
