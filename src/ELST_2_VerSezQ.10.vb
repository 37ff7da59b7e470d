' Formats a value with an axial force and a moment as text, and works on polygon vertices.
' SplitAtRepeatedVertex uses HasDuplicateVertex to cut a vertex chain that comes back to a point
' into an outer ring and sub-rings. OffsetPolygon moves every edge by a distance and rebuilds the
' corners. ContainsEdge looks up a directed edge in paired coordinate arrays. The polygon routines
' compare coordinates by exact equality.
Imports System.Math
Imports ELSC_2_ColVarPref
Imports ELSC_5_Geosec
Imports GARBETIA.ELST_UT
Imports GARBETIA.ELST_PV
Partial Public Class ELST_2_VerSezQ
    Inherits Form


    ''' <summary>
    ''' Each number gets two decimals in the current culture. The signs of N and M are written
    ''' apart, so a positive value takes a space where a minus would be, e.g. 1.5, -3.2, 4 give
    ''' "1.50;N=-3.20;M= 4.00;".
    ''' </summary>
    Private Function FormatCoefficients(ByVal value As Double, ByVal axialForce As Double, ByVal moment As Double) As String
        Dim result As String = ""
        result = value.ToString("0.00") & ";"
        If axialForce < 0 Then
            result = result & "N=-" & Math.Abs(axialForce).ToString("0.00") & ";"
        Else
            result = result & "N= " & Math.Abs(axialForce).ToString("0.00") & ";"
        End If

        If moment < 0 Then
            result = result & "M=-" & Math.Abs(moment).ToString("0.00") & ";"
        Else
            result = result & "M= " & Math.Abs(moment).ToString("0.00") & ";"
        End If
        Return result
    End Function
    Private Function HasDuplicateVertex(ByVal point As geoPoint, ByVal polygon As geoPolygon, ByVal skipIndex As Integer) As Boolean
        Dim found As Boolean = False
        Dim index As Integer
        ' Index 0 is never compared, and skipIndex keeps the point's own position out of the test.
        ' The first exact X and Y match ends the scan.
        For index = 1 To polygon.PointCount - 1
            If index <> skipIndex Then
                If point.X = polygon.GetPoint(index).X Then
                    If point.Y = polygon.GetPoint(index).Y Then
                        found = True
                        Exit For
                    End If
                End If
            End If
        Next
        Return found
    End Function
    ''''


    Private Function ContainsEdge(ByVal nextX As Integer, ByVal nextY As Integer, ByVal currentX As Integer, ByVal currentY As Integer, ByVal count As Integer, ByVal xValues() As Double, ByVal yValues() As Double) As Boolean
        Dim currentXValue As Integer
        Dim nextXValue As Integer
        Dim found As Boolean = False
        Dim currentYValue As Integer
        Dim nextYValue As Integer
        Dim i As Integer
        Dim j As Integer
        ' Tests the edge current to next against each consecutive pair (i, i+1) for i from 1 to
        ' count, so the arrays need at least count+2 elements. The stored Doubles are rounded by
        ' CInt, with ties to even, before the integer comparison.
        For i = 1 To count
            For j = 1 To count
                nextXValue = CInt(xValues(i + 1))
                currentXValue = CInt(xValues(i))
                nextYValue = CInt(yValues(i + 1))
                currentYValue = CInt(yValues(i))
                If nextX = nextXValue Then
                    If nextY = nextYValue Then
                        If currentX = currentXValue Then
                            If currentY = currentYValue Then
                                Return True
                            End If
                        End If
                    End If
                End If
            Next
        Next
        Return found
    End Function
    Private Sub SplitAtRepeatedVertex(ByVal source As geoPolygon, ByRef outer As geoPolygon, ByRef partCount As Integer, ByRef parts() As geoPolygon)
        Dim partIndex As Integer = 0
        Dim i As Integer = 0
        Dim closed As Boolean() = Nothing

        Dim found As Boolean = False
        Dim repeatIndex As Integer
        ' Finds the first later vertex equal to vertex 0; repeatIndex keeps that position after
        ' Exit For.
        For repeatIndex = 1 To source.PointCount - 1
            If source.GetPoint(0).X() = source.GetPoint(repeatIndex).X Then
                If source.GetPoint(0).Y() = source.GetPoint(repeatIndex).Y Then
                    found = True
                    Exit For
                End If
            End If
        Next
        ' With no repeat, the whole polygon is copied and no parts are produced.
        If found = False Then
            outer = CType(source.Clone, geoPolygon)
            partCount = 0
            Exit Sub
        End If


        Dim splitIndex As Integer = repeatIndex

        ' The caller must pass outer as an existing instance. E.g. with 8 points where point 4
        ' equals point 0, outer gets 0 to 3 and remainder gets 5 and 6, which drops the repeat and
        ' the last vertex.
        For i = 0 To splitIndex - 1
            outer.AddPoint(source.GetPoint(i))
        Next

        Dim remainder As New geoPolygon

        For i = splitIndex + 1 To source.PointCount - 2
            remainder.AddPoint(source.GetPoint(i))
        Next

        ' closed marks whether each part has come back to its start. Its bounds allow part indices
        ' 1 to 10, and the caller must size parts().
        ReDim closed(0 To 10)
        i = 0
        partIndex = 1
        partCount = 1
        parts(partIndex) = New geoPolygon
        parts(partIndex).AddPoint(remainder.GetPoint(0))
        closed(0) = False


        Do While i < remainder.PointCount - 1
            i += 1
            ' A vertex that occurs once in the remainder just extends the current part.
            If HasDuplicateVertex(remainder.GetPoint(i), remainder, i) = False Then
                parts(partIndex).AddPoint(remainder.GetPoint(i))
            Else
                ' A repeated vertex other than the current part's start opens a branch. It ends
                ' the current part if that part is still open, and the following vertex seeds a
                ' new part.
                If (parts(partIndex).GetPoint(0).X <> remainder.GetPoint(i).X) Or (parts(partIndex).GetPoint(0).Y <> remainder.GetPoint(i).Y) Then
                    If closed(partIndex) = False Then
                        parts(partIndex).AddPoint(remainder.GetPoint(i))
                    End If
                    partCount += 1
                    partIndex = partCount
                    closed(partIndex) = False
                    i += 1
                    parts(partIndex) = New geoPolygon
                    parts(partIndex).AddPoint(remainder.GetPoint(i))
                Else
                    ' Meeting the part's own start again closes it, and work goes back to the
                    ' nearest earlier open part. Since closed(0) is False, the backward walk stops
                    ' at 0 at the latest. The vertex after the closing one is skipped.
                    closed(partIndex) = True
                    partIndex -= 1
                    Do While closed(partIndex)
                        partIndex -= 1
                    Loop
                    i += 1
                End If
            End If

        Loop

    End Sub
    ''''
    Private Function OffsetPolygon(ByVal polygon As geoPolygon, ByVal offset As Double) As geoPolygon
        Dim lineA(), lineB() As Double
        Dim lineC() As Double
        Dim length, determinant As Double
        Dim index As Integer
        Dim count As Integer
        Dim result As geoPolygon
        Dim offsetPoints() As geoPoint
        count = polygon.PointCount
        ReDim lineA(0 To (count - 1))
        ReDim lineB(0 To (count - 1))
        ReDim lineC(0 To (count - 1))
        ' Edge i runs from vertex i to i+1, with the last one wrapping to vertex 0. It is stored
        ' as the line a x + b y + c = 0 with (a, b) = (dy, -dx).
        For index = 0 To count - 1
            If index <> (count - 1) Then
                lineA(index) = polygon.GetPoint(index + 1).Y - polygon.GetPoint(index).Y
                lineB(index) = -(polygon.GetPoint(index + 1).X - polygon.GetPoint(index).X)
                lineC(index) = -polygon.GetPoint(index).X * (polygon.GetPoint(index + 1).Y - polygon.GetPoint(index).Y) + polygon.GetPoint(index).Y * (polygon.GetPoint(index + 1).X - polygon.GetPoint(index).X)
            Else
                lineA(index) = polygon.GetPoint(0).Y - polygon.GetPoint(index).Y
                lineB(index) = -(polygon.GetPoint(0).X - polygon.GetPoint(index).X)
                lineC(index) = -polygon.GetPoint(index).X * (polygon.GetPoint(0).Y - polygon.GetPoint(index).Y) + polygon.GetPoint(index).Y * (polygon.GetPoint(0).X - polygon.GetPoint(index).X)
            End If
            ' Dividing by the edge length makes (a, b) a unit normal, so subtracting offset from c
            ' shifts the line by exactly offset to the right of the edge direction. A zero-length
            ' edge, such as a first vertex repeated at the end, divides by zero and gives NaN.
            length = (lineA(index) ^ 2 + lineB(index) ^ 2) ^ 0.5
            lineA(index) = lineA(index) / length
            lineB(index) = lineB(index) / length
            lineC(index) = lineC(index) / length - offset
        Next
        ReDim offsetPoints(0 To (count - 1))
        offsetPoints(0) = New geoPoint
        ' Vertex k is where edges k-1 and k cross, solved by Cramer's rule, and vertex 0 uses the
        ' last edge. Parallel neighbours give a zero determinant and non-finite coordinates. E.g.
        ' the counterclockwise unit square with offset 1 gets vertex 0 at (-1, -1).
        determinant = lineA(0) * lineB(count - 1) - lineB(0) * lineA(count - 1)
        offsetPoints(0).X = (lineB(0) * lineC(count - 1) - lineC(0) * lineB(count - 1)) / determinant
        offsetPoints(0).Y = (lineA(count - 1) * lineC(0) - lineA(0) * lineC(count - 1)) / determinant
        For index = 1 To count - 1
            offsetPoints(index) = New geoPoint
            determinant = lineA(index) * lineB(index - 1) - lineB(index) * lineA(index - 1)
            offsetPoints(index).X = (lineB(index) * lineC(index - 1) - lineC(index) * lineB(index - 1)) / determinant
            offsetPoints(index).Y = (lineA(index - 1) * lineC(index) - lineA(index) * lineC(index - 1)) / determinant
        Next
        result = New geoPolygon(offsetPoints)
        Return result
    End Function

End Class
