' Stand-in for the Yort.Ntp library, which is not served here: one SNTP request over UDP port 123.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading.Tasks

Namespace Yort.Ntp
    Public Class RequestTimeResult
        Public Sub New(ntpTime As DateTime)
            Me.NtpTime = ntpTime
        End Sub

        ''' <summary>The server's time, in UTC.</summary>
        Public ReadOnly Property NtpTime As DateTime
    End Class

    Public Class NtpClient
        Private ReadOnly server As String

        Public Sub New(server As String)
            Me.server = server
        End Sub

        Public Function RequestTimeAsync() As Task(Of RequestTimeResult)
            Return Task.Run(Function() RequestTime())
        End Function

        Private Function RequestTime() As RequestTimeResult
            Dim packet(47) As Byte
            packet(0) = &H1B ' version 3, client mode
            Using udp As New UdpClient()
                udp.Client.ReceiveTimeout = 5000
                udp.Connect(server, 123)
                udp.Send(packet, packet.Length)
                Dim remote As IPEndPoint = Nothing
                Dim answer = udp.Receive(remote)
                ' The transmit time stamp: whole seconds since 1900, then the fraction.
                Dim seconds As ULong = 0, fraction As ULong = 0
                For i = 40 To 43
                    seconds = (seconds << 8) Or answer(i)
                    fraction = (fraction << 8) Or answer(i + 4)
                Next
                Dim milliseconds = seconds * 1000UL + (fraction * 1000UL >> 32)
                Return New RequestTimeResult(New DateTime(1900, 1, 1, 0, 0, 0, DateTimeKind.Utc).AddMilliseconds(milliseconds))
            End Using
        End Function
    End Class
End Namespace
