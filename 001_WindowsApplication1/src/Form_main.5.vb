Imports Microsoft.Office.Interop
Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class Form_main
    Inherits System.Windows.Forms.Form

End Class
