' Stand-in for the controller's Quicker library, through which the program hands register values
' to the ISaGRAF runtime. The controller is a device and is not rebuilt here: this class only keeps
' each user-share register in memory and prints every write to standard output.

Namespace Quicker

    Public Class UserShare

        Private Shared ReadOnly registers As New Dictionary(Of UInt16, Short)

        Public Shared Sub UserSetReg_Short(ByVal address As UInt16, ByVal value As Integer)
            registers(address) = CShort(value)
            Console.WriteLine("Register " & address & " = " & registers(address))
        End Sub

    End Class

End Namespace
