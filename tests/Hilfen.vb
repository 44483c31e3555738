Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Alle Fenster der Programme leben auf einem einzigen Oberflächen-Faden, wie unter My.Application
''' (die Standardinstanzen von My.Forms gelten je Faden).
''' </summary>
Public NotInheritable Class Ui
    ''' <summary>
    ''' Work queue; only the single thread started below takes items from it.
    ''' </summary>
    Private Shared ReadOnly Aufträge As New BlockingCollection(Of Action)
    ''' <summary>
    ''' The shared initializer starts the thread on first use of Ui.
    ''' </summary>
    Private Shared ReadOnly Faden As Thread = Starten()

    Private Shared Function Starten() As Thread
        Dim t As New Thread(Sub()
                                ' Blocks while the queue is empty and runs items one at a time in
                                ' the order they were added. UI code from different tests
                                ' therefore never overlaps.
                                For Each a As Action In Aufträge.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        ' Background, so the test process can end while this thread is still waiting for work.
        t.IsBackground = True
        ' Windows Forms needs a single-threaded apartment. It must be set before Start.
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Queues the action for the UI thread and blocks the caller until it finishes. An exception
    ''' from the action is carried back and rethrown on the caller's thread.
    ''' </summary>
    Public Shared Sub Ausführen(ByVal aktion As Action)
        Dim fehler As Exception = Nothing
        Using fertig As New ManualResetEventSlim
            Aufträge.Add(Sub()
                             Try
                                 aktion()
                             Catch ex As Exception
                                 fehler = ex
                             Finally
                                 ' Set in Finally so the waiting caller wakes up even when the
                                 ' action throws.
                                 fertig.Set()
                             End Try
                         End Sub)
            ' After three minutes the caller gives up. Queued items still wait behind the hanging
            ' action.
            If Not fertig.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("Oberfläche hängt")
        End Using
        ' The original exception becomes the InnerException, so its stack trace stays available in
        ' the report.
        If fehler IsNot Nothing Then Throw New Exception(fehler.Message, fehler)
    End Sub

    ''' <summary>Lässt die Nachrichtenschleife laufen, bis die Bedingung gilt (höchstens sekunden).</summary>
    Public Shared Sub Warten(ByVal bedingung As Func(Of Boolean), Optional ByVal sekunden As Integer = 20)
        ' Deadline taken from the wall clock; the default is 20 seconds.
        Dim ende As Date = Date.Now.AddSeconds(sekunden)
        Do Until bedingung()
            If Date.Now > ende Then Throw New TimeoutException("Bedingung nicht erfüllt")
            ' Pumps messages so timers and events run while the condition is polled every 20 ms.
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub
End Class

''' <summary>
''' Beantwortet modale Fenster (Meldungen und Dialoge), sobald sie erscheinen, und merkt sich ihre Texte.
''' Die Reaktion bekommt das Fenster und schließt es selbst; ohne Reaktion wird mit der Vorgabe geschlossen.
''' </summary>
Public Class Antworten
    Implements IDisposable
    ''' <summary>
    ''' One "title|text" entry for each handled window, in the order they were found.
    ''' </summary>
    Public ReadOnly Texte As New List(Of String)
    ''' <summary>
    ''' Remembers handled windows. A dialog the reaction has not closed by the next tick is then not
    ''' answered a second time.
    ''' </summary>
    Private ReadOnly Erledigt As New HashSet(Of Form)
    Private ReadOnly Reaktion As Action(Of Form)
    Private ReadOnly Vorgabe As DialogResult
    ''' <summary>
    ''' A Windows Forms timer ticks through the message loop of the thread that created it. It keeps
    ''' firing inside modal dialog loops.
    ''' </summary>
    Private WithEvents Uhr As New Windows.Forms.Timer With {.Interval = 50}

    Public Sub New(Optional ByVal vorgabe As DialogResult = DialogResult.Yes, Optional ByVal reaktion As Action(Of Form) = Nothing)
        Me.Vorgabe = vorgabe
        Me.Reaktion = reaktion
        ' Starts at once, so an instance must exist before the call that opens the dialogs.
        Uhr.Start()
    End Sub

    ''' <summary>Text einer Meldung: Titel und Meldungstext (Monos MessageBoxForm hält ihn in msgbox_text).</summary>
    Public Shared Function TextVon(ByVal f As Form) As String
        ' Looks up a private field by name. If a form has no such field, the result is just the
        ' title followed by "|".
        Dim feld = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return f.Text & "|" & If(feld Is Nothing, "", CStr(feld.GetValue(f)))
    End Function

    Private Sub Uhr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Uhr.Tick
        ' The list is copied first, because a reaction may close or open forms while the loop
        ' runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.Visible AndAlso Not Erledigt.Contains(f) Then
                Erledigt.Add(f)
                Texte.Add(TextVon(f))
                If Reaktion Is Nothing Then
                    ' Setting DialogResult on a modal form closes it with that result.
                    f.DialogResult = Vorgabe
                Else
                    Reaktion(f)
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' After Dispose, no further windows are answered.
        Uhr.Stop()
        Uhr.Dispose()
    End Sub
End Class

''' <summary>Pfade und Stand-ins (SQL-Server, VDE-Tester) für die Tests.</summary>
Public Module Umgebung
    Public ReadOnly Wurzel As String = SucheWurzel()

    Private Function SucheWurzel() As String
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the base directory until one folder contains both "stubs" and "tests". The
        ' trailing "/" is trimmed because GetDirectoryName of a path ending in a separator returns
        ' that same directory.
        Do Until Directory.Exists(Path.Combine(d, "stubs")) AndAlso Directory.Exists(Path.Combine(d, "tests"))
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        Loop
        Return d
    End Function

    Public Function Ausführen(ByVal programm As String, ByVal argumente As String) As String
        ' The working directory is the root, so relative script paths resolve. Output is read to
        ' the end before WaitForExit, so a full pipe cannot block the child process.
        Dim p As Process = Process.Start(New ProcessStartInfo(programm, argumente) With {.UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = Wurzel})
        Dim ausgabe As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return ausgabe
    End Function
End Module

''' <summary>
''' Eine frische tvtdb im SQL-Server-Stand-in auf einem freien Port; die Programmeinstellung zeigt darauf.
''' </summary>
Public Class Datenbank
    Implements IDisposable
    ''' <summary>
    ''' A unique file for each instance, so parallel or repeated databases do not share data.
    ''' </summary>
    Public ReadOnly Datei As String = Path.Combine(Path.GetTempPath(), "tvtdb-" & Guid.NewGuid().ToString("N") & ".db")
    Public ReadOnly Verbindung As String
    Private ReadOnly Pid As Integer

    Public Sub New()
        ' Port 0 lets the operating system pick a free port. The listener is stopped right away so
        ' the server process can bind to it.
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        ' The script's output is split on whitespace, and its last token is taken as the process
        ' id. CInt throws if that token is not a number.
        Pid = CInt(Ausführen("bash", "stubs/sqlserver/start.sh " & Datei & " " & port).Trim().Split().Last())
        Verbindung = "Data Source=127.0.0.1," & port & ";Initial Catalog=tvtdb;User ID=tvt;Password=tvt;Connect Timeout=5"
        ' Each new instance points the program's setting at itself, so the one created last wins.
        WindowsApplication1.My.MySettings.Default.tvtdbConnectionString1 = Verbindung
    End Sub

    ''' <summary>Führt SQL direkt gegen den Stand-in aus und gibt den ersten Wert zurück.</summary>
    Public Function Wert(ByVal sql As String) As Object
        Using c As New SqlClient.SqlConnection(Verbindung)
            c.Open()
            Using cmd As New SqlClient.SqlCommand(sql, c)
                ' Returns the first column of the first row. For statements without rows, callers
                ' ignore the result.
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Pooled connections to this server are dropped before it is stopped.
        SqlClient.SqlConnection.ClearAllPools()
        Try
            Process.GetProcessById(Pid).Kill()
        Catch
        End Try
        File.Delete(Datei)
    End Sub
End Class
