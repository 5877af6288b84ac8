' Stand-in for USB HID access to the HFRD-31.0 adapter, and for the adapter itself with the QSFP
' module behind it (a device, not rebuilt here). One exchange is an
' output report (a command byte, then its arguments) and an input report whose first byte is
' donebyte, or FailureCode when the command failed.
Friend Class Hid
    ' The module: lower page (0-127), then upper pages 00 to 03; Nothing when no module is plugged in.
    Private moduleMemory() As Byte
    ' The adapter's own two-wire settings memory at HFRD31_pinsRAM.
    Private settings(255) As Byte
    Private reply() As Byte

    ''' <summary>
    ''' Opens the adapter at devicePathName; the module is the file that QSFP_MODULE_IMAGE names.
    ''' </summary>
    Friend Sub New(ByVal devicePathName As String)
        Dim image As String = Environment.GetEnvironmentVariable("QSFP_MODULE_IMAGE")
        If Not String.IsNullOrEmpty(image) AndAlso IO.File.Exists(image) Then
            moduleMemory = New Byte(639) {}
            Dim data() As Byte = IO.File.ReadAllBytes(image)
            Array.Copy(data, moduleMemory, Math.Min(data.Length, 640))
        End If
    End Sub

    Friend Function WriteReport(ByVal outputReport() As Byte) As Boolean
        reply = Execute(outputReport)
        Return True
    End Function

    Friend Function ReadReport(ByRef inputReport() As Byte) As Boolean
        inputReport = reply
        reply = Nothing
        Return inputReport IsNot Nothing
    End Function

    Private Function Execute(ByVal command() As Byte) As Byte()
        Select Case command(0)
            Case doinit
                Return New Byte() {donebyte}
            Case doportaread
                Dim pins As Byte = MODULE_INTERRUPT_L
                If moduleMemory IsNot Nothing Then
                    pins = pins Or MODULE_PRESENT
                    For a As Integer = 3 To 13
                        If moduleMemory(a) <> 0 Then pins = pins And Not MODULE_INTERRUPT_L
                    Next
                End If
                Return New Byte() {donebyte, pins}
            Case dotwpacketread, dotwpacketwrite
                Dim device As Byte = command(1)
                Dim start As Integer = command(2)
                Dim count As Integer = command(3)
                Dim result(count) As Byte
                result(0) = donebyte
                For i As Integer = 0 To count - 1
                    Dim index As Integer = CellIndex(device, start + i)
                    If index < 0 Then Return New Byte() {FailureCode}
                    Dim memory() As Byte = If(device = ModuleQSFP, moduleMemory, settings)
                    If command(0) = dotwpacketwrite Then
                        memory(index) = command(4 + i)
                    Else
                        result(i + 1) = memory(index)
                    End If
                Next
                Return If(command(0) = dotwpacketwrite, New Byte() {donebyte}, result)
        End Select
        Return New Byte() {FailureCode}
    End Function

    ''' <summary>
    ''' Where an address of a two-wire device lies in its memory, or -1 where nothing answers.
    ''' </summary>
    Private Function CellIndex(ByVal device As Byte, ByVal address As Integer) As Integer
        If address > 255 Then Return -1
        If device = HFRD31_pinsRAM Then Return address
        If device <> ModuleQSFP OrElse moduleMemory Is Nothing Then Return -1
        If address < 128 Then Return address
        If moduleMemory(127) > 3 Then Return -1
        Return address + 128 * moduleMemory(127)
    End Function
End Class
