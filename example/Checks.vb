' Commands of the checks and shared data-access jobs (V1, V2, P1 to P5).
Public Module Checks
    Public Function Run(ByVal command As String, ByVal args() As String) As Boolean
        Select Case command
            Case "P1" ' P1 <ip>
                Print("CheckClientIP(" & args(0) & ")", PayrollDataAccess.CheckClientIP(args(0)))
            Case Else
                Return False
        End Select
        Return True
    End Function
End Module
