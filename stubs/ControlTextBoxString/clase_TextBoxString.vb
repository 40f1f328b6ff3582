' Stand-in for the outside control library ControlTextBoxString, which can't be had here: the
' screens use its clase_TextBoxString as a text box for names and passwords and set only the
' members of a TextBox.
Public Class clase_TextBoxString
    Inherits System.Windows.Forms.TextBox
End Class
