Option Explicit On
Imports System
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing

Namespace My.Checklist
Public Class PrintDocumentClass
    Const FONTNAME As String = "Lucida Console"
    Const FONTSIZE As Single = 9

    Dim printFont As Font
    Dim streamToPrint As StreamReader

    ' The PrintFile method opens the file and sets up the font to be used for printing.
    Sub PrintFile(ByVal strFileToPrint As String)
        Try
            streamToPrint = New StreamReader(strFileToPrint)
            Try
                printFont = New Font(FONTNAME, FONTSIZE)
                Dim pd As New PrintDocument()
                AddHandler pd.PrintPage, AddressOf pd_PrintPage
                pd.Print()
            Finally
                ' Print finishes every page before it returns, so the file closes after the last
                ' page, and also on failure.
                streamToPrint.Close()
            End Try
        Catch ex As Exception
            ' Failures opening or printing the file only show a message and are not rethrown.
            MessageBox.Show("An error occurred printing the file - " & ex.Message)
        End Try
    End Sub

    ' The PrintPage event handler reads the file, then prints one page to the print device.
    ' Print formatting is set on Print Device when printing occurs (like paper source, size, etc)
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        Dim linesPerPage As Single = 0
        Dim count As Integer = 0
        Dim leftMargin As Single = 30
        Dim yPos As Single = 0
        Dim topMargin As Single = 60
        Dim line As String = Nothing

        ' Calculate the number of lines per page.
        linesPerPage = ev.MarginBounds.Height / printFont.GetHeight(ev.Graphics)

        ' Print each line of the file.
        line = streamToPrint.ReadLine()
        ' linesPerPage can be fractional, and count < linesPerPage rounds it up. For example, 1000
        ' / 12 = 83.3 gives 84 lines.
        While count < linesPerPage And line IsNot Nothing
            yPos = topMargin + count * printFont.GetHeight(ev.Graphics)
            ev.Graphics.DrawString(line, printFont, Brushes.Black, leftMargin, yPos, _
            New StringFormat())
            count += 1
            ' Skip the read at the page limit so the next unread line stays in the stream for the
            ' following page's first ReadLine.
            If count < linesPerPage Then
                line = streamToPrint.ReadLine()
            End If
        End While

        ' If more lines exist, print another page.
        If streamToPrint.Peek() <> -1 Then
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If
    End Sub
End Class
End Namespace
