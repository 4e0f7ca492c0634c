' Stand-in for AxPCIGPIBAXLib.AxPCIGPIBAX, the PCI-GPIB card's ActiveX control, with one SG4105
' signal generator on its bus. Mono's AxHost hosts no ActiveX, so this is a plain Control that
' also has OcxState and ISupportInitialize. Each gp* method returns 0 on success and a nonzero
' error code otherwise. Each command, message and reply on the bus is written to standard
' output.
Imports System.ComponentModel
Imports System.Globalization

Namespace AxPCIGPIBAXLib
    Public Class AxPCIGPIBAX
        Inherits Control
        Implements ISupportInitialize

        Private Const ADDRESS_ERROR As Short = 1
        Private Const TIMEOUT_ERROR As Short = 2

        ' The SG4105's settings, each value under its program header, and its queued replies.
        Private ReadOnly Settings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly Replies As New Queue(Of String)

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Function gpinit(ByVal MyAddress As Short, ByVal Param1 As Short, ByVal Param2 As Short) As Short
            Console.WriteLine("GPIB init, card address " & MyAddress)
            Return 0
        End Function

        Public Function gpcli() As Short
            Console.WriteLine("GPIB IFC")
            Return 0
        End Function

        Public Function gpren() As Short
            Console.WriteLine("GPIB REN on")
            Return 0
        End Function

        Public Function gptmout(ByVal Timeout As Short) As Short
            Return 0
        End Function

        Public Function gpwait(ByVal Time As Short) As Short
            Return 0
        End Function

        Public Function gpllo() As Short
            Console.WriteLine("GPIB LLO")
            Return 0
        End Function

        ' Device clear: the instrument drops the replies that are still queued.
        Public Function gpclr(ByVal Address As String) As Short
            If Not IsAddress(Address) Then Return ADDRESS_ERROR
            Console.WriteLine("GPIB " & Address & " <- device clear")
            Replies.Clear()
            Return 0
        End Function

        ' An empty address means every device.
        Public Function gplcl(ByVal Address As String) As Short
            If Address <> "" AndAlso Not IsAddress(Address) Then Return ADDRESS_ERROR
            Console.WriteLine("GPIB " & If(Address = "", "all", Address) & " <- go to local")
            Return 0
        End Function

        ' Sends a message of program headers, each with an optional value, joined with ';'.
        ' A setting stores its value under its header; a query, a header ending in '?', queues
        ' the value stored under that header as a reply.
        Public Function gpwrt(ByVal Address As String, ByVal Message As String) As Short
            If Not IsAddress(Address) Then Return ADDRESS_ERROR
            Console.WriteLine("GPIB " & Address & " <- " & Message)
            For Each Unit As String In Message.Split(";"c)
                Dim Parts() As String = Unit.Trim().Split(New Char() {" "c}, 2)
                Dim Header As String = Parts(0)
                If Header = "" Then Continue For
                If Header = "*TST?" Then
                    Replies.Enqueue("0")
                ElseIf Header.EndsWith("?") Then
                    Dim Value As String = Nothing
                    If Settings.TryGetValue(Header.TrimEnd("?"c), Value) Then Replies.Enqueue(Value)
                Else
                    Settings(Header) = If(Parts.Length > 1, Parts(1).Trim(), "")
                End If
            Next
            Return 0
        End Function

        ' Reads the next queued reply into Buffer, at most Count characters. With no reply
        ' queued the read times out.
        Public Function gpred(ByVal Address As String, ByRef Buffer As String, ByVal Count As Integer) As Short
            If Not IsAddress(Address) Then Return ADDRESS_ERROR
            If Replies.Count = 0 Then Return TIMEOUT_ERROR
            Buffer = Microsoft.VisualBasic.Left(Replies.Dequeue(), Count)
            Console.WriteLine("GPIB " & Address & " -> " & Buffer)
            Return 0
        End Function

        ' A device address is the text of a GPIB primary address, 0 to 30.
        Private Shared Function IsAddress(ByVal Address As String) As Boolean
            Dim Number As Integer
            Return Integer.TryParse(Address, NumberStyles.None, CultureInfo.InvariantCulture, Number) AndAlso Number <= 30
        End Function
    End Class
End Namespace
