Imports WindowsApplication1.Module1
Imports System.Threading
Imports Microsoft.Office.Interop
Imports System.Runtime.Serialization.Formatters.Binary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Const Branding_Pelsarix As String = "Pelsarix"
    Public Const Branding_Protect As String = "NORDWERK"
    ''' <summary>
    ''' Branding holds the same text as the first of the two constants above. Comparing it with that
    ''' constant gives True, and comparing it with the second gives False. Because it is a Const,
    ''' the value is fixed when the program is built, so switching it means a rebuild rather than a
    ''' setting.
    ''' </summary>
    Public Const Branding As String = "Pelsarix"

    'Deklaration der globalen Variablen
    ''' <summary>
    ''' port is Nothing until set. It is Public, so any code holding the form can change it, and
    ''' nothing here checks the value.
    ''' </summary>
    Public port As String
    ''' <summary>
    ''' Dim at class level makes view Private to this form. It is Nothing until assigned, and a
    ''' DataView's RowFilter and Sort change only what it shows, not the rows of its table.
    ''' </summary>
    Dim view As DataView
    ''' <summary>
    ''' Starts at 0. It is Public, so code outside the form can change it, and nothing here keeps it
    ''' in step with the Seriendruck check boxes or SeriendruckAnzahlLabel.
    ''' </summary>
    Public SeriendruckAnzahl As Integer

End Class
