' Stands in for Microsoft Excel's interop assembly (Microsoft.Office.Interop.Excel) for this project, backed by ClosedXML.
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

Namespace Global.Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Public Property SheetsInNewWorkbook As Integer = 1
        Public ReadOnly Property Workbooks As Workbooks

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        ' Die zuletzt hinzugefügte oder geöffnete Mappe ist die aktive.
        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return Workbooks.Liste.LastOrDefault()
            End Get
        End Property

        Public Sub Quit()
            For Each mappe In Workbooks.Liste.ToArray()
                mappe.Close()
            Next
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly app As Application
        Friend ReadOnly Liste As New List(Of Workbook)

        Friend Sub New(ByVal app As Application)
            Me.app = app
        End Sub

        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            Dim mappe As New XLWorkbook
            For i = 1 To app.SheetsInNewWorkbook
                mappe.Worksheets.Add("Tabelle" & i)
            Next
            Liste.Add(New Workbook(mappe, Liste))
            Return Liste.Last()
        End Function

        Public Function Open(ByVal Filename As String) As Workbook
            Liste.Add(New Workbook(New XLWorkbook(Filename), Liste))
            Return Liste.Last()
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly mappe As XLWorkbook
        Private ReadOnly liste As List(Of Workbook)
        Public Property Saved As Boolean = True

        Friend Sub New(ByVal mappe As XLWorkbook, ByVal liste As List(Of Workbook))
            Me.mappe = mappe
            Me.liste = liste
        End Sub

        Public ReadOnly Property Worksheets(ByVal Index As Integer) As Worksheet
            Get
                Return New Worksheet(mappe.Worksheet(Index))
            End Get
        End Property

        Public ReadOnly Property Sheets(ByVal Index As Integer) As Worksheet
            Get
                Return Worksheets(Index)
            End Get
        End Property

        ' Wie Excel: ohne Endung wird .xlsx angehängt.
        Public Sub SaveAs(ByVal Filename As String)
            mappe.SaveAs(If(IO.Path.GetExtension(Filename) = "", Filename & ".xlsx", Filename))
            Saved = True
        End Sub

        Public Sub Close()
            liste.Remove(Me)
            mappe.Dispose()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly blatt As IXLWorksheet

        Friend Sub New(ByVal blatt As IXLWorksheet)
            Me.blatt = blatt
        End Sub

        Public ReadOnly Property Cells(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Range
            Get
                Return New Range(blatt.Cell(RowIndex, ColumnIndex).AsRange())
            End Get
        End Property

        Public ReadOnly Property Range(ByVal Cell1 As String) As Range
            Get
                Return New Range(blatt.Range(Cell1))
            End Get
        End Property

        ' Ein leeres Blatt hat wie in Excel A1 als benutzten Bereich.
        Public ReadOnly Property UsedRange As Range
            Get
                Return New Range(If(blatt.RangeUsed(), blatt.Range("A1")))
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly bereich As IXLRangeBase
        Private ReadOnly zeilen As Boolean

        Friend Sub New(ByVal bereich As IXLRangeBase, Optional ByVal zeilen As Boolean = False)
            Me.bereich = bereich
            Me.zeilen = zeilen
        End Sub

        ' Lesen liefert den Wert der ersten Zelle (Nothing wenn leer); Schreiben speichert Texte als Text.
        Public Property Value As Object
            Get
                Dim zelle = bereich.FirstCell()
                Return If(zelle.IsEmpty(), Nothing, zelle.Value)
            End Get
            Set(ByVal wert As Object)
                For Each zelle In bereich.Cells()
                    If wert Is Nothing OrElse IsDBNull(wert) Then
                        zelle.Clear(XLClearOptions.Contents)
                    Else
                        zelle.SetValue(wert)
                    End If
                Next
            End Set
        End Property

        Public ReadOnly Property EntireRow As Range
            Get
                Return New Range(bereich.FirstCell().WorksheetRow())
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(bereich, True)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return If(zeilen, bereich.RangeAddress.RowSpan, bereich.RangeAddress.NumberOfCells)
            End Get
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(bereich.Style.Font)
            End Get
        End Property
    End Class

    Public Class Font
        Private ReadOnly schrift As IXLFont

        Friend Sub New(ByVal schrift As IXLFont)
            Me.schrift = schrift
        End Sub

        Public Property Bold As Boolean
            Get
                Return schrift.Bold
            End Get
            Set(ByVal wert As Boolean)
                schrift.Bold = wert
            End Set
        End Property
    End Class

End Namespace
