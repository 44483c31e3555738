Imports System.Runtime.Serialization

''' <summary>
''' Lässt beim Lesen von openDS.tvt nur die Typen zu, die der BinaryFormatter für eine DataTable schreibt;
''' jeder andere Typ in der Datei bricht das Lesen ab.
''' </summary>
Friend Class OpenDSBinder
    Inherits SerializationBinder

    Private Shared ReadOnly Erlaubt As Type() = {GetType(DataTable), GetType(SerializationFormat), GetType(Version)}

    Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
        For Each t As Type In Erlaubt
            If t.FullName = typeName Then Return t
        Next
        Throw New SerializationException("openDS.tvt: " & typeName)
    End Function
End Class
