Option Explicit On
Option Strict On
Imports System.Math
Imports System.Drawing.Text

Partial Module Module1


    ''' <summary>
    ''' Shared work arrays for a 4x4 system. xx holds the coefficients and yy the right-hand sides.
    ''' aa is scratch space of at least four slots that SwapRow_Zero overwrites.
    ''' </summary>
    Public xx(,) As Double
    Public yy() As Double
    Public aa() As Double
    Public g1, g2 As Double
    ''' <summary>
    ''' start_row must be 0 to 2, since row start_row + 1 is always touched. The sub also overwrites
    ''' the shared g1, g2 and aa.
    ''' </summary>
    Sub SwapRow_Zero(ByVal start_row As Integer, ByVal pivot As Integer)
        ' ========================== SwapRow_Zero =========================
        ' This finds the row whose absolute value in column "pivot" is 
        ' largest for this "start_row" or any beneath it.  We swap this 
        ' row into the "start_row" position.  Then we zero all of the 
        ' "pivot" entries for rows beneath "start_row."
        ' =================================================================
        Dim i, r, r2 As Integer

        g1 = 0
        r = 0  ' find row with largest entry in pivot column
        r2 = start_row
        For r2 = start_row To 3
            g2 = Abs(xx(r2, pivot))
            ' The strict comparison keeps the first of several equal rows. If every candidate is
            ' zero, r stays 0 and no swap happens.
            If g2 > g1 Then g1 = g2 : r = r2
        Next r2

        If r > start_row Then    ' swap a row if necessary
            ' Swap row "r" with row "start_row"
            For i = 0 To 3
                aa(i) = xx(start_row, i)
                xx(start_row, i) = xx(r, i)
                xx(r, i) = aa(i)
            Next i
            aa(0) = yy(start_row)
            yy(start_row) = yy(r)
            yy(r) = aa(0)
        End If

        'now zero the values in column pivot underneath the pivot value.
        g1 = xx(start_row + 1, pivot) / xx(start_row, pivot) ' normalization factor
        For i = 0 To 3 ' normalize whole row then subtract
            xx(start_row + 1, i) = xx(start_row + 1, i) - xx(start_row, i) * g1
        Next i
        yy(start_row + 1) = yy(start_row + 1) - yy(start_row) * g1  ' same operation to solutions
        
        ' Rows past index 3 are skipped, so with start_row 2 only row 3 is eliminated.
        If start_row + 2 < 4 Then
            g1 = xx(start_row + 2, pivot) / xx(start_row, pivot)
            For i = 0 To 3
                xx(start_row + 2, i) = xx(start_row + 2, i) - xx(start_row, i) * g1
            Next i
            yy(start_row + 2) = yy(start_row + 2) - yy(start_row) * g1
        End If

        If start_row + 3 < 4 Then
            g1 = xx(start_row + 3, pivot) / xx(start_row, pivot)
            For i = 0 To 3
                xx(start_row + 3, i) = xx(start_row + 3, i) - xx(start_row, i) * g1
            Next i
            yy(start_row + 3) = yy(start_row + 3) - yy(start_row) * g1
        End If
    End Sub

    Public Delegate Sub DisplayInvoker(ByVal t As String)
   
End Module
