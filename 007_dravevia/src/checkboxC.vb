' The check box of the slip forms (Form33, 35, 51, 54, 58): a CheckBox of its own type, so that
' the forms can walk their controls and pick out the marks by GetType(checkboxC).
Public Class checkboxC
    Inherits CheckBox
End Class
