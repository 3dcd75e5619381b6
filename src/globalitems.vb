''' <summary>
''' Helpers shared by the form's calculations and waits.
''' </summary>
Public Module globalitems

    ''' <summary>
    ''' Reads a number or text of 0/1 digits as binary, so 1100101 or "01100101" gives 101.
    ''' </summary>
    Public Function BinToDec(ByVal binary As Object) As Long
        Dim result As Long = 0
        For Each digit As Char In Format(Val(binary), "0")
            result = result * 2 + Val(digit)
        Next
        Return result
    End Function

    ''' <summary>
    ''' The binary digits of the whole part of a number, so 20000.7 gives "100111000100000".
    ''' </summary>
    Public Function DecToBin(ByVal number As Object) As String
        Return Convert.ToString(CLng(Int(Val(number))), 2)
    End Function

    ''' <summary>
    ''' Waits the given milliseconds while the window keeps handling its messages.
    ''' </summary>
    Public Sub Delay(ByVal milliseconds As Integer)
        Dim waited As Stopwatch = Stopwatch.StartNew()
        Do While waited.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
    End Sub

End Module
