''' <summary>
''' Gathers numbered controls, such as reg0 to reg15, into one array that can be indexed by number.
''' </summary>
Public Module ControlArrayUtils

    ''' <summary>
    ''' Returns the controls named Prefix & Start to Prefix & (Start + Count - 1), found anywhere
    ''' inside Container, in that order, as an array of the controls' own type.
    ''' </summary>
    Public Function ControlArray(ByVal Container As Control, ByVal Prefix As String, ByVal Count As Integer, ByVal Start As Integer) As Array
        Dim Found(Count - 1) As Control
        For i As Integer = 0 To Count - 1
            Found(i) = Container.Controls.Find(Prefix & (Start + i), True)(0)
        Next i

        Dim Result As Array = Array.CreateInstance(Found(0).GetType, Count)
        Array.Copy(Found, Result, Count)
        Return Result
    End Function

End Module
