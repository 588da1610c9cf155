Imports System.Drawing.Printing

''' <summary>
''' A print layout built line by line: text placed at x positions on the current line, vertical gaps
''' and horizontal rules. Print lays the lines out on pages, starting a new page when one is full.
''' </summary>
Public Class Document
    Inherits PrintDocument

    Private Class Item
        Public Text As String
        Public Font As Font
        Public Brush As Brush
        Public Format As StringFormat
        Public Pen As Pen
        Public X, X2, Y As Single
    End Class

    Private Class Row
        Public Height As Single
        Public Items As New List(Of Item)
    End Class

    Private rows As New List(Of Row)
    Private line As Row
    Private nextRow As Integer

    ''' <summary>
    ''' Places text at x on the current line; the line is as high as its highest lineHeight. newLine
    ''' ends the line after this text.
    ''' </summary>
    Public Overloads Sub Add(text As Object, font As Font, brush As Brush, x As Single, lineHeight As Single, format As StringFormat, Optional newLine As Boolean = False)
        If IsNothing(line) Then
            line = New Row
            rows.Add(line)
        End If
        line.Items.Add(New Item With {.Text = Convert.ToString(text), .Font = font, .Brush = brush, .X = x, .Format = format})
        line.Height = Math.Max(line.Height, lineHeight)
        If newLine Then line = Nothing
    End Sub

    ''' <summary>
    ''' Ends the current line and leaves a gap of that height.
    ''' </summary>
    Public Overloads Sub Add(gap As Integer)
        line = Nothing
        rows.Add(New Row With {.Height = gap})
    End Sub

    ''' <summary>
    ''' Ends the current line and draws a rule from x1 to x2, y below the current position.
    ''' </summary>
    Public Overloads Sub Add(pen As Pen, x1 As Single, x2 As Single, y As Single)
        line = Nothing
        Dim r As New Row
        r.Items.Add(New Item With {.Pen = pen, .X = x1, .X2 = x2, .Y = y})
        rows.Add(r)
    End Sub

    Public Overloads Sub Print(copies As Integer, landscape As Boolean, printerName As String, preview As Boolean)
        If printerName <> "" Then PrinterSettings.PrinterName = printerName
        PrinterSettings.Copies = copies
        DefaultPageSettings.Landscape = landscape
        MyBase.Print()
    End Sub

    Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
        MyBase.OnBeginPrint(e)
        nextRow = 0
    End Sub

    Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        ' Mono's print Graphics takes a display unit (1/100 inch) for a point (1/72 inch) in text, not in lines: there
        ' text alone is drawn scaled by 72/100, so the page prints whole.
        Dim mono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
        Dim y As Single = e.MarginBounds.Top
        Dim first As Boolean = True
        While nextRow < rows.Count
            Dim r As Row = rows(nextRow)
            ' A row that does not fit goes to the next page, unless it is the first on this one.
            If Not first And y + r.Height > e.MarginBounds.Bottom Then
                e.HasMorePages = True
                Exit Sub
            End If
            For Each i As Item In r.Items
                If IsNothing(i.Pen) Then
                    If mono Then e.Graphics.ScaleTransform(0.72F, 0.72F)
                    e.Graphics.DrawString(i.Text, i.Font, i.Brush, i.X, y, i.Format)
                    If mono Then e.Graphics.ScaleTransform(1 / 0.72F, 1 / 0.72F)
                Else
                    e.Graphics.DrawLine(i.Pen, i.X, y + i.Y, i.X2, y + i.Y)
                End If
            Next
            y += r.Height
            nextRow += 1
            first = False
        End While
        e.HasMorePages = False
    End Sub

End Class
