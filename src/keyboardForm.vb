Public Class keyboardForm
    Inherits System.Windows.Forms.Form
End Class
