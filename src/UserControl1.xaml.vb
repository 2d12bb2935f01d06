' Declares an empty WPF UserControl class with no members.
Option Strict Off
Option Explicit On

Public NotInheritable Class UserControl1
    Inherits System.Windows.Controls.UserControl

End Class
