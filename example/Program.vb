Imports LogDisplayApp.Utils

Module Program
    Sub Main(args As String())
        ' The port name comes from the first command-line argument, so running without arguments
        ' throws IndexOutOfRangeException.
        Dim util As New SerialPortUtil(args(0))
        Console.WriteLine($"SerialPortUtil set up on port {args(0)}")
        ' GetValue(Nothing) only works for Shared fields, which is how each Message text is read
        ' here.
        For Each field In GetType(Message).GetFields()
            Console.WriteLine($"{field.Name}: {field.GetValue(Nothing)}")
        Next
    End Sub
End Module
