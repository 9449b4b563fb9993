Partial Friend Class Frmgeojapan
    Inherits System.Windows.Forms.Form
End Class
