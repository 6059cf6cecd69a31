''' <summary>
''' Holds the shared strArray and a Shell sort that orders its elements 1 through numOfElements
''' ascending in place, halving the gap each pass.
''' </summary>
Module Module1
    Public strArray() As String

    Public Sub ShellSort(ByRef sort() As String, ByVal numOfElements As Integer)
        Dim gap As Integer
        Dim i As Integer
        Dim j As Integer

        gap = numOfElements \ 2

        While gap > 0
            For i = gap To numOfElements - 1 Step 1
                For j = i - gap + 1 To 1 Step -gap
                    ' Stops once the pair is in order.
                    If sort(j) <= sort(j + gap) Then Exit For

                    Dim temp As String

                    temp = sort(j)
                    sort(j) = sort(j + gap)
                    sort(j + gap) = temp
                Next j
            Next i

            gap = gap \ 2
        End While
    End Sub
End Module
