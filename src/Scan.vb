''' <summary>
''' Takes a surat tugas or queue ticket code, scanned (the scanner types it and presses Enter)
''' or typed into TextBox1; OK closes the dialog with DialogResult.OK.
''' </summary>
Public Class Scan
End Class
