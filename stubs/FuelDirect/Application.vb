' Stand-in for the Fuel Direct application, which owns the pumps' card readers and their printers.
' It keeps the last value set on each property and writes every value to standard output as it came.

<System.Runtime.InteropServices.ProgId("FuelDirect.Application")>
Public Class Application
    Private window_control As String
    Private print_output As String

    Public Property WindowControl As String
        Get
            Return window_control
        End Get
        Set(value As String)
            window_control = value
            Console.Write(value)
        End Set
    End Property

    Public Property PrintOutput As String
        Get
            Return print_output
        End Get
        Set(value As String)
            print_output = value
            Console.Write(value)
        End Set
    End Property
End Class
