Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Drawing2D.GraphicsPath
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports System
Imports System.Collections
Public Class LineChartAbs
    Public Structure datapoint
        Dim x As Single   'X-value
        Dim y As Double   'Y-value
        Dim valid As Boolean  'joint with previous point?
    End Structure
    Public b As Bitmap              'actual bitmap
    Public Title As String = "Default Title"
    Public chartValues As New ArrayList     'stores datapoints
    Public Xorigin As Single = 0
    Public Yorigin As Single = 0
    Public ScaleX As Single      'what X-value corresponds to the right hand side of the chart
    Public ScaleY As Single      'what Y-value corresponds to top of chart
    Private Xdivs As Single         'number of X-axis divisions
    Private Ydivs As Single         'number of Y-axis divisions
    Private Width As Integer        'width of bitmap
    Private Height As Integer       'height of bitmap
    Private g As Graphics
    Private iMaxXVal As Single = 0

    Public Sub New(ByVal myWidth As Integer, ByVal myHeight As Integer)
        Width = myWidth
        Height = myHeight
        'set scaling to default (1 reading per unit)
        ScaleX = myWidth
        ScaleY = myHeight
        b = New Bitmap(myWidth, myHeight)
        g = Graphics.FromImage(b)
        iMaxXVal = 0
    End Sub

    Public Sub AddValue(x As Integer, y As Double, xCaption As String, yCaption As String)
        Dim adp As datapoint
        adp.x = x
        adp.y = y
        ' Only the largest time sets the minute axis. Negative times leave it at 0.
        If (x > iMaxXVal) Then
            iMaxXVal = x
        End If
        adp.valid = True
        chartValues.Add(adp)
    End Sub

    Public Sub AddValue(x As Integer, y As Double)
        AddValue(x, y, x.ToString(), y.ToString())
    End Sub

    Public Sub Draw(filename As String)
        Dim LinePen As New Pen(Color.Black, 1)
        Dim AxisPen As New Pen(Color.FromArgb(186, 5, 5), 1)
        Dim AxisPen2 As New Pen(Color.Blue, 1)
        Dim GridPen As New Pen(System.Drawing.Brushes.Black)
        Dim AxisTxt As New SolidBrush(Color.Blue)
        Dim YAxisTxt As New SolidBrush(Color.FromArgb(109, 44, 0))
        Dim XAxisTxt As New SolidBrush(Color.FromArgb(109, 44, 0))
        Dim MarkTxt As New SolidBrush(Color.Black)
        Dim MarkFont As New Font("verdana", 8, FontStyle.Bold)
        g.FillRectangle(New SolidBrush(Color.LightYellow), 0, 0, Width, Height)
        Dim border As Integer = 50
        ' There is a 50 px margin on each side, so 600x400 leaves a 500x300 plot.
        Dim areaWidth As Integer = Width - (2 * border)
        Dim areaHeight As Integer = Height - (2 * border)
        GridPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        g.DrawRectangle(New Pen(Color.Blue, 1), border, border, areaWidth, areaHeight)

        g.DrawString(Title, New Font("verdana", 10, FontStyle.Bold), AxisTxt, Width / 6, 5)

        Dim span As TimeSpan = TimeSpan.FromSeconds(iMaxXVal)
        ' There is one division per minute of the largest time, plus one. For 600 s that gives 11
        ' divisions. CInt rounds halves to even.
        Xdivs = CInt(span.TotalMinutes + 1)
        Dim valDivs, skipDivs As Integer
        valDivs = 0
        skipDivs = 5
        'steps on X axis
        While valDivs <= Xdivs
            Dim bDrawn As Boolean = False
            Dim intX As Single = border + (valDivs * areaWidth) / Xdivs
            Dim yBase As Single = Height - border
            Dim dProc As Single = Xorigin + (ScaleX * valDivs / Xdivs)
            Dim dpbText As String = dProc.ToString()
            If valDivs = Xdivs Then
                dpbText = "Čas(min)->" & vbCrLf & " "
                g.DrawString(dpbText, MarkFont, AxisTxt, intX - 30, yBase + 23)


            ElseIf valDivs Mod skipDivs = 0 Then

                dpbText = valDivs.ToString()
                'real value

                g.DrawString(dpbText, MarkFont, MarkTxt, intX - 10, yBase + 10)
                'draw the tick mark
                g.DrawLine(Pens.Blue, intX, yBase + 4, intX, yBase - 4)
                bDrawn = True

            End If
            'draw the small tick mark
            If Not bDrawn Then g.DrawLine(LinePen, intX, yBase + 2, intX, yBase - 2)
            valDivs += 1
        End While
        'steps on Y axis
        valDivs = 0
        Ydivs = ScaleY
        ' A fractional ScaleY between two ranges, such as 23.5, matches no case and keeps the skip
        ' of 5 left from the X axis.
        Select Case Ydivs
            Case Is < 15
                skipDivs = 1
            Case 15 To 23
                skipDivs = 2
            Case 24 To 32
                skipDivs = 3
            Case 33 To 40
                skipDivs = 4
            Case Is > 40
                skipDivs = 5
        End Select
        While valDivs <= Ydivs
            Dim intY As Single = border
            ' This reduces to border + valDivs * areaHeight / Ydivs, so 0 sits at the top and
            ' depth grows downward. With areaHeight 300, border 50, ScaleY 30 and step 10, the
            ' line falls at y=150.
            Dim yBase As Single = areaHeight - (areaHeight + border - valDivs * areaHeight / Ydivs) + 2 * border
            Dim dpbText As String = (Yorigin + (ScaleY * valDivs / Ydivs)).ToString()

            If valDivs = Ydivs Then
                Dim drawFormat As New StringFormat()

                drawFormat.FormatFlags = System.Drawing.StringFormatFlags.DirectionVertical

                dpbText = "Hloubka(m)->"
                g.DrawString(dpbText, MarkFont, AxisTxt, 5, yBase - 45 - areaHeight + border, drawFormat)


            ElseIf valDivs Mod skipDivs = 0 Then
                g.DrawString(dpbText, MarkFont, MarkTxt, 20, yBase - 6)

                'draw the tick mark
                g.DrawLine(LinePen, intY + 4, yBase, intY - 4, yBase)
            Else
                dpbText = ""
                g.DrawString(dpbText, MarkFont, MarkTxt, 20, yBase - 6)

                'draw the tick mark
                g.DrawLine(LinePen, intY + 2, yBase, intY - 2, yBase)
            End If
            'draw the grid line
            If (valDivs <> 0) And (valDivs <> Ydivs) Then g.DrawLine(GridPen, border, yBase, border + areaWidth, yBase)
            valDivs += 1
        End While
        ' Moves the origin to the plot corner, so depth 0 is drawn at the top, like the Y labels.
        g.TranslateTransform(border, border)

        ' Scale the graphics.
        g.ScaleTransform(1, 1)
        Dim pdp As New datapoint
        ' The first point has no predecessor, so lines start at the second point.
        pdp.valid = False
        'draw data points
        For Each dp As datapoint In chartValues
            'joined points
            If pdp.valid Then
                ' Points are placed by the minute divisions of the time axis, Xdivs minutes of 60
                ' seconds, so each one sits at its labelled minute tick.
                Dim prevx As Single = areaWidth * (pdp.x - Xorigin) / (60 * Xdivs)
                Dim prevy As Single = areaHeight * (pdp.y - Yorigin) / ScaleY
                Dim currx As Single = areaWidth * (dp.x - Xorigin) / (60 * Xdivs)
                Dim curry As Single = areaHeight * (dp.y - Yorigin) / ScaleY
                g.DrawLine(AxisPen2, prevx, prevy, currx, curry)
            End If

            pdp = dp
        Next
        'write the copyright message
        g.DrawString("© SolsaVex", New System.Drawing.Font("verdana", 7, FontStyle.Bold), MarkTxt, -30, areaHeight + 28)
        Using oStream As IO.Stream = IO.File.Create(filename)
            b.Save(oStream, ImageFormat.Gif)
        End Using
        ' The bitmap and its graphics are released here, so this instance can be drawn only once.
        g.Dispose()
        b.Dispose()

    End Sub
End Class
