' Stand-in for Excel's Application, Workbooks and Workbook (Microsoft.Office.Interop.Excel),
' holding only what src/Report.vb and src/ReportOut.vb call. There is no Excel program here:
' CreateObject("Excel.Application") finds this class by its ProgId, and setting Visible to
' True shows the active workbook in a plain window (ExcelWindow).

Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Private ReadOnly books As Workbooks
        Private shown As Boolean
        Friend ActiveWorkbook As Workbook
        Friend SelectedRange As Range
        Friend Window As ExcelWindow

        Public Sub New()
            books = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return books
            End Get
        End Property

        ' The range of the last Range.Select call.
        Public ReadOnly Property Selection As Range
            Get
                Return SelectedRange
            End Get
        End Property

        ' True shows the window with the active workbook as it is now; False hides it.
        Public Property Visible As Boolean
            Get
                Return shown
            End Get
            Set(value As Boolean)
                shown = value
                If value Then
                    If Window Is Nothing Then Window = New ExcelWindow(Me)
                    Window.ShowBook(ActiveWorkbook)
                    Window.Show()
                ElseIf Window IsNot Nothing Then
                    Window.Hide()
                End If
            End Set
        End Property

        ' Excel stays open for the user; here the window stays open until the user closes it.
        Public Property UserControl As Boolean
    End Class

    Public Class Workbooks
        Private ReadOnly app As Application
        Private added As Integer

        Friend Sub New(app As Application)
            Me.app = app
        End Sub

        ' A new workbook with one empty sheet becomes the active workbook.
        Public Function Add() As Workbook
            added += 1
            app.ActiveWorkbook = New Workbook(app, "Book" & added)
            If app.Visible Then app.Window.ShowBook(app.ActiveWorkbook)
            Return app.ActiveWorkbook
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Application As Application
        Friend ReadOnly Name As String
        Private ReadOnly sheet As Worksheet

        Friend Sub New(app As Application, name As String)
            Application = app
            Me.Name = name
            sheet = New Worksheet(Me)
        End Sub

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return sheet
            End Get
        End Property
    End Class

End Namespace
