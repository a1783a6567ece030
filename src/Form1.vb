''' <summary>
''' Windows Forms window type that derives from Form and adds no members here.
''' </summary>
Public Class Form1
    Inherits Global.System.Windows.Forms.Form
End Class
