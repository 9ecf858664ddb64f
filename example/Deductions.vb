' Commands of the Deductions jobs.
Public Module Deductions
    Public Function Run(ByVal command As String, ByVal args() As String) As Boolean
        Select Case command
            Case Else
                Return False
        End Select
        Return True
    End Function
End Module
