''' <summary>
''' Empty Windows Forms window class that adds nothing to the base Form.
''' </summary>
Public Class Form1
    Inherits Global.System.Windows.Forms.Form

End Class
