' Stands in for System.Windows.Forms.DataVisualization.Charting (the Chart control), whose Mono build
' throws NotImplementedException: a plain control holding chart areas and series, found by name or
' index, that draws its series' points as plain bars with their labels and values. Built as its own
' assembly (Charting.dll) so the program never loads Mono's assembly of the real name.
Imports System.Collections.ObjectModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    ''' <summary>A collection whose items are found by index or by name.</summary>
    Public Class NamedCollection(Of T As NamedElement)
        Inherits Collection(Of T)
        Friend Owner As Chart

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each element In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("A chart element with the name '" & name & "' could not be found.")
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            item.Owner = Owner
            Owner.Invalidate()
        End Sub
    End Class

    ''' <summary>Base of the chart's named parts.</summary>
    Public MustInherit Class NamedElement
        Friend Owner As Chart
        Public Property Name As String = ""
    End Class

    Public Class ChartArea
        Inherits NamedElement
        ''' <summary>File name of the picture drawn behind the plot.</summary>
        Public Property BackImage As String = ""
    End Class

    Public Class Series
        Inherits NamedElement
        ''' <summary>File name of the picture the bars are filled with.</summary>
        Public Property BackImage As String = ""
        Public ReadOnly Property Points As New DataPointCollection(Me)
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly series As Series

        Friend Sub New(series As Series)
            Me.series = series
        End Sub

        ''' <summary>Adds a point with the label xValue and the value yValue.</summary>
        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Add(New DataPoint With {.AxisLabel = Convert.ToString(xValue), .YValues = {Convert.ToDouble(yValue)}})
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            If series.Owner IsNot Nothing Then series.Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If series.Owner IsNot Nothing Then series.Owner.Invalidate()
        End Sub
    End Class

    Public Class Chart
        Inherits Control

        Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea) With {.Owner = Me}
        Public ReadOnly Property Series As New NamedCollection(Of Series) With {.Owner = Me}
        ''' <summary>File name of the picture drawn behind the whole chart.</summary>
        Public Property BackImage As String = ""

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Private Shared Sub DrawImage(g As Graphics, file As String, area As Rectangle)
            If file = "" OrElse Not IO.File.Exists(file) Then Return
            Using img = Image.FromFile(file)
                g.DrawImage(img, area)
            End Using
        End Sub

        ''' <summary>Draws the pictures behind, then one outlined bar a point, all series side by side.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            DrawImage(g, BackImage, ClientRectangle)
            For Each area In ChartAreas
                DrawImage(g, area.BackImage, ClientRectangle)
            Next
            Dim points = Series.SelectMany(Function(s) s.Points.Select(Function(p) New With {.Series = s, .Point = p})).ToList()
            If points.Count = 0 Then Return
            Dim max = Math.Max(points.Max(Function(p) p.Point.YValues(0)), 1)
            Dim labelHeight = Font.Height * 2
            Dim slot = Width / points.Count
            Using above As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Far},
                  below As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                For i = 0 To points.Count - 1
                    Dim value = points(i).Point.YValues(0)
                    Dim barHeight = CInt(Math.Max(value, 0) / max * (Height - labelHeight * 2))
                    Dim bar As New Rectangle(CInt(i * slot + slot * 0.15), Height - labelHeight - barHeight, CInt(slot * 0.7), barHeight)
                    If points(i).Series.BackImage <> "" AndAlso IO.File.Exists(points(i).Series.BackImage) Then
                        DrawImage(g, points(i).Series.BackImage, bar)
                    Else
                        g.FillRectangle(Brushes.SteelBlue, bar)
                    End If
                    g.DrawRectangle(Pens.Black, bar)
                    g.DrawString(value.ToString("0.##"), Font, Brushes.Black, New RectangleF(CSng(i * slot), bar.Top - labelHeight, CSng(slot), labelHeight), above)
                    g.DrawString(points(i).Point.AxisLabel, Font, Brushes.Black, New RectangleF(CSng(i * slot), Height - labelHeight, CSng(slot), labelHeight), below)
                Next
            End Using
        End Sub
    End Class

End Namespace
