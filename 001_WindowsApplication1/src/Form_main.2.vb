Partial Public Class Form_main
    'Deklaration der globalen Variablen
    Inherits System.Windows.Forms.Form
End Class
